Option Strict Off
Option Explicit On

Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class yedek_bilgiRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler14() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler14' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler15() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler15' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler16() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler16' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler17() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler17' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler18() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler18' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler19() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler19' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler20() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler20' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler21() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler21' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler22() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler22' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler23() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler23' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler24() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler24' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler25() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler25' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler26() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler26' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler27() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler27' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler28() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler28' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler29() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler29' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler30() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler30' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler31() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler31' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler32() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler32' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler33() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler33' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gunler34() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.gunler34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gunler34' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.gunler34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil01() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil01' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil02() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil02' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil03() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil03' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil04() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil04' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil05() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil05' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil06() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil06' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil07() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil07' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil08() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil08' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil09() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil09' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil10() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil10' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil11() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil11' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil12() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil12' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil13() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil13' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil14() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil14' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil15() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil15' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil16() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil16' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil17() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil17' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil18() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil18' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil18Column) = value
            End Set
        End Property
        
    End Class
    
End Class
