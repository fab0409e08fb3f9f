Option Strict Off
Option Explicit On

Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class yedek_dagilimRow
        Inherits Global.System.Data.DataRow
        
        Private tableyedek_dagilim As yedek_dagilimDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property unvan_adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.unvan_adiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unvan_adi' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.unvan_adiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TC() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.TCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TC' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.TCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property saymanlik() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.saymanlikColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'saymanlik' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.saymanlikColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property adi() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.adiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'adi' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.adiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property bransi() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.bransiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bransi' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.bransiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pts() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.ptsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pts' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.ptsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sl() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.slColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sl' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.slColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property crs() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.crsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'crs' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.crsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property prs() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.prsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'prs' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.prsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cm() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.cmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cm' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.cmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cts() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.ctsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cts' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.ctsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property pzr() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.pzrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'pzr' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.pzrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maas_kars() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.maas_karsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maas_kars' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.maas_karsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property maas_ek() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.maas_ekColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'maas_ek' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.maas_ekColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun01() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun01' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun02() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun02' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property gun03() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek_dagilim.gun03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'gun03' in table 'yedek_dagilim' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek_dagilim.gun03Column) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
