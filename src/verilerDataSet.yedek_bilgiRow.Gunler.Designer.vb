Partial Public Class verilerDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class yedek_bilgiRow
        Inherits Global.System.Data.DataRow
        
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
        
    End Class
    
End Class
