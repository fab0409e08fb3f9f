Option Strict Off
Option Explicit On

Partial Public Class verilerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class yedek_dagilimRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun04() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun04' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun05() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun05' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun06() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun06' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun07() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun07' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun08() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun08' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun09() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun09' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun10() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun10' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun11() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun11' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun12() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun12' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun13() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun13' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun14() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun14' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun15() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun15' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun16() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun16' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun17() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun17' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun18() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun18' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun19() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun19' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun20() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun20' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun21() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun21' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun22() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun22' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun23() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun23' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun24() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun24' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun25() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun25' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun26() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun26' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun27() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun27' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun28() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun28' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun29() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun29' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun30() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun30' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun31() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun31' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun32() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun32' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun32Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun33() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun33Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun33' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun33Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun34() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun34Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun34' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun34Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property toplam() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.toplamColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'toplam' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.toplamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nobet() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.nobetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nobet' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.nobetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property kulup() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.kulupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'kulup' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.kulupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property yl() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.ylColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'yl' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.ylColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Iss_noNull() As Boolean
            Return Me.IsNull(Me.tableyedek_dagilim.s_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Sets_noNull()
            Me(Me.tableyedek_dagilim.s_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isyedek_noNull() As Boolean
            Return Me.IsNull(Me.tableyedek_dagilim.yedek_noColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setyedek_noNull()
            Me(Me.tableyedek_dagilim.yedek_noColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isogretmen_kodNull() As Boolean
            Return Me.IsNull(Me.tableyedek_dagilim.ogretmen_kodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setogretmen_kodNull()
            Me(Me.tableyedek_dagilim.ogretmen_kodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isunvan_kodNull() As Boolean
            Return Me.IsNull(Me.tableyedek_dagilim.unvan_kodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setunvan_kodNull()
            Me(Me.tableyedek_dagilim.unvan_kodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isunvan_adiNull() As Boolean
            Return Me.IsNull(Me.tableyedek_dagilim.unvan_adiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setunvan_adiNull()
            Me(Me.tableyedek_dagilim.unvan_adiColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
End Class
