Option Strict Off
Option Explicit On

Partial Public Class verilerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class yedek_bilgiRow
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil19() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil19' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil20() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil20' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil21() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil21' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil22() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil22' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil23() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil23' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil24() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil24' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil25() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil25' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil26() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil26' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil27() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil27' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil28() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil28' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil29() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil29' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil30() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil30' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil31() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil31' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil32() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil32' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil33() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil33' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tatil34() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_bilgi.tatil34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tatil34' in table 'yedek_bilgi' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_bilgi.tatil34Column) = value
            End Set
        End Property
        
    End Class
    
End Class
