Partial Public Class verilerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class yedek2_tatilRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut09() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut09' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut10() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut10' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut11() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut11' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut12() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut12' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut13() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut13' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut14() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut14' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut15() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut15' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut16() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut16' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut17() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut17' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut18() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut18' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut19() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut19' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut20() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut20' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut21() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut21' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut22() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut22' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut23() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut23' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut24() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut24' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut25() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut25' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut26() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut26' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut27() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut27' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut28() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut28' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut29() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut29' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut30() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut30' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut31() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut31' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut32() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut32' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut33() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut33' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut34() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut34' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut35() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut35Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut35' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut35Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut36() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut36Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut36' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut36Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut37() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut37Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut37' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut37Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut38() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut38Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut38' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut38Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut39() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut39Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut39' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut39Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut40() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut40Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut40' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut40Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut41() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut41Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut41' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut41Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut42() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut42Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut42' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut42Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut43() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut43Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut43' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut43Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut44() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut44Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut44' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut44Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut45() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_tatil.sut45Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut45' in table 'yedek2_tatil' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_tatil.sut45Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isyedek_noNull() As Boolean
            Return Me.IsNull(Me.tableyedek2_tatil.yedek_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setyedek_noNull()
            Me(Me.tableyedek2_tatil.yedek_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issut01Null() As Boolean
            Return Me.IsNull(Me.tableyedek2_tatil.sut01Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setsut01Null()
            Me(Me.tableyedek2_tatil.sut01Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Issut02Null() As Boolean
            Return Me.IsNull(Me.tableyedek2_tatil.sut02Column)
        End Function
        
    End Class
    
End Class
