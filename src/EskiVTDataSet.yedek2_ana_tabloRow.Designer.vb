Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dyk_programlari_detayRow
        Inherits Global.System.Data.DataRow
        
        Private tabledyk_programlari_detay As dyk_programlari_detayDataTable
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut01() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut01Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut01' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut01Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut02() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut02Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut02' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut02Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut03() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut03Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut03' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut03Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut04() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut04Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut04' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut04Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut05() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut05Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut05' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut05Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut06() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut06Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut06' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut06Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut07() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut07Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut07' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut07Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut08() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut08Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut08' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut09() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut09Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut09' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut09Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut10() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut10' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut11() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut11' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut12() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut12' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut13() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut13' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut14() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut14' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut15() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut15' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut16() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut16' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut17() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut17Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut17' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut17Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut18() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut18Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut18' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut18Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut19() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut19Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut19' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut19Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut20() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut20Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut20' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut21() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut21Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut21' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut21Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut22() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut22Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut22' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut22Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut23() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut23Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut23' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut23Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut24() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut24Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut24' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut24Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut25() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut25Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut25' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut25Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut26() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut26Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut26' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut26Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut27() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut27Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut27' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut27Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut28() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut28Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut28' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut28Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut29() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut29Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut29' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut29Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut30() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut30Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut30' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut31() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut31Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut31' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut31Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sut32() As String
            Get
                Try 
                    Return CType(Me(Me.tableyedek2_ana_tablo.sut32Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'sut32' in table 'yedek2_ana_tablo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableyedek2_ana_tablo.sut32Column) = value
            End Set
        End Property
        
    End Class
    
End Class
