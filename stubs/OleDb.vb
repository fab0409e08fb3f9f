' Stands in for the Jet 4.0 OleDb provider (System.Data.OleDb): the same names and signatures, handing on to
' SQLite through Mono.Data.Sqlite. Only the members the program calls are here.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Single] = 4
        [Double] = 5
        Currency = 6
        [Date] = 7
        [Boolean] = 11
        [Decimal] = 14
        UnsignedTinyInt = 17
        BigInt = 20
        WChar = 130
        Numeric = 131
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Columns As New Guid("c8b52214-5cf3-11ce-ade5-00aa0044773d")
    End Class

    ' One way of keeping values for every caller (OleDb parameters and DAO fields): dates as text "yyyy-MM-dd"
    ' (midnight) or "yyyy-MM-dd HH:mm:ss", which sort as the dates do and which Mono.Data.Sqlite reads back as
    ' DateTime from a DATETIME column; Boolean as 1/0; Decimal as Double.
    Friend Module SqliteDeger
        Friend Function Cevir(v As Object, Optional tarihMi As Boolean = False) As Object
            If v Is Nothing OrElse v Is DBNull.Value Then Return DBNull.Value
            If tarihMi AndAlso TypeOf v Is String Then v = CDate(v)
            If TypeOf v Is DateTime Then
                Dim t As DateTime = v
                Return t.ToString(If(t.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), Globalization.CultureInfo.InvariantCulture)
            End If
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is Decimal Then Return CDbl(v)
            Return v
        End Function

        ' A path as the program writes it: |DataDirectory| expanded as ADO.NET does, backslashes as folder separators.
        Friend Function Yol(kaynak As String) As String
            If kaynak.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                Dim klasor As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(klasor) Then klasor = AppDomain.CurrentDomain.BaseDirectory
                kaynak = klasor.TrimEnd("\"c, "/"c) & "/" & kaynak.Substring(15).TrimStart("\"c, "/"c)
            End If
            Return kaynak.Replace("\"c, Path.DirectorySeparatorChar)
        End Function
    End Module

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private baglanti As SqliteConnection
        Private metin As String = ""

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            metin = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return metin
            End Get
            Set(value As String)
                metin = value
            End Set
        End Property

        Friend ReadOnly Property Ic As SqliteConnection
            Get
                Return baglanti
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New DbConnectionStringBuilder With {.ConnectionString = metin}
                Return Yol(CStr(b("Data Source")))
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' Gives this fixed text even while the connection is closed, unlike
                ' OleDbConnection, which throws InvalidOperationException then and otherwise
                ' reports the provider's own version.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(baglanti Is Nothing, ConnectionState.Closed, baglanti.State)
            End Get
        End Property

        ' Like Jet, a missing file is an error (SQLite would make an empty one).
        Public Overrides Sub Open()
            ' Only the Data Source key is used here: Provider, password and any other keys are
            ' dropped. Opening a connection that is already open replaces the inner connection,
            ' where OleDbConnection throws InvalidOperationException.
            baglanti = New SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True")
            baglanti.Open()
        End Sub

        Public Overrides Sub Close()
            If baglanti IsNot Nothing Then baglanti.Dispose()
            baglanti = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            ' On a closed connection baglanti is Nothing, so this throws NullReferenceException,
            ' where OleDbConnection throws InvalidOperationException.
            Return New OleDbTransaction(Me, baglanti.BeginTransaction())
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        ' Columns only, restrictions {catalog, schema, table, column}: one row per matching column of the table.
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            Dim dt As New DataTable("Columns")
            dt.Columns.Add("TABLE_NAME", GetType(String))
            dt.Columns.Add("COLUMN_NAME", GetType(String))
            dt.Columns.Add("ORDINAL_POSITION", GetType(Long))
            ' DATA_TYPE holds the declared SQLite type as text, not OleDb's numeric type code, and
            ' only these four of OleDb's columns are given.
            dt.Columns.Add("DATA_TYPE", GetType(String))
            ' The restrictions array must hold the table name at index 2. OleDbConnection also
            ' accepts Nothing or a shorter array and then lists the columns of every table.
            Dim tablo As String = restrictions(2)
            Dim alan As String = If(restrictions.Length > 3, restrictions(3), Nothing)
            Using k As New SqliteCommand("PRAGMA table_info([" & tablo & "])", baglanti), r = k.ExecuteReader()
                While r.Read()
                    If alan Is Nothing OrElse String.Equals(alan, r.GetString(1), StringComparison.OrdinalIgnoreCase) Then
                        dt.Rows.Add(tablo, r.GetString(1), r.GetInt64(0) + 1, r.GetString(2))
                    End If
                End While
            End Using
            Return dt
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly sahibi As OleDbConnection
        Friend ReadOnly Ic As SqliteTransaction

        Friend Sub New(c As OleDbConnection, t As SqliteTransaction)
            sahibi = c
            Ic = t
        End Sub

        Public Overrides Sub Commit()
            Ic.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Ic.Rollback()
        End Sub

        Protected Overrides ReadOnly Property DbConnection As Global.System.Data.Common.DbConnection
            Get
                Return sahibi
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Ic.IsolationLevel
            End Get
        End Property
    End Class

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly parametreler As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Public Shadows Property Connection As OleDbConnection
        Public Shadows Property Transaction As OleDbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return parametreler
            End Get
        End Property

        Protected Overrides Property DbConnection As Global.System.Data.Common.DbConnection
            Get
                Return Connection
            End Get
            Set(value As Global.System.Data.Common.DbConnection)
                Connection = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As Global.System.Data.Common.DbTransaction
            Get
                Return Transaction
            End Get
            Set(value As Global.System.Data.Common.DbTransaction)
                Transaction = value
            End Set
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Global.System.Data.Common.DbParameterCollection
            Get
                Return parametreler
            End Get
        End Property

        ' The text as written; each "?" takes the next parameter in order.
        Private Function Hazirla() As SqliteCommand
            ' A command with no Connection fails here with NullReferenceException, where
            ' OleDbCommand throws InvalidOperationException. CommandType, CommandTimeout and each
            ' parameter's Direction are never read, so output parameters are never filled in.
            Dim k As New SqliteCommand(CommandText, Connection.Ic)
            If Transaction IsNot Nothing Then k.Transaction = Transaction.Ic
            For Each p As OleDbParameter In parametreler
                ' Of the declared OleDbType, only Date changes how a value is passed, where
                ' OleDbCommand binds each value as its parameter's declared type.
                k.Parameters.Add(New SqliteParameter() With {.Value = Cevir(p.Value, p.OleDbType = OleDbType.Date)})
            Next
            Return k
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using k = Hazirla()
                Return k.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using k = Hazirla()
                Return k.ExecuteScalar()
            End Using
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return Hazirla().ExecuteReader(behavior)
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(name As String, dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer)
            Me.New(name, dataType)
            Me.Size = size
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer, srcColumn As String)
            Me.New(name, dataType, size)
            SourceColumn = srcColumn
        End Sub

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        ''' <summary>
        ''' Setting Value or OleDbType here leaves DbType unchanged, and a Value does not set
        ''' OleDbType from its own type, unlike OleDbParameter, where these three stay in step.
        ''' </summary>
        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property DbType As DbType = DbType.String
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly liste As New List(Of OleDbParameter)

        ''' <summary>
        ''' Nothing is stored as it is, where OleDbParameterCollection.Add throws
        ''' ArgumentNullException. A parameter that is already in another collection is not refused
        ''' here either.
        ''' </summary>
        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            liste.Add(value)
            Return value
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Default Public Shadows Property Item(index As Integer) As OleDbParameter
            Get
                Return liste(index)
            End Get
            Set(value As OleDbParameter)
                liste(index) = value
            End Set
        End Property

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return liste.Count
            End Get
        End Property

        Public Overrides Sub Clear()
            liste.Clear()
        End Sub

        Public Overrides Function Add(value As Object) As Integer
            liste.Add(value)
            Return liste.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each p In values
                Add(p)
            Next
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return liste.Contains(value)
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(liste, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return liste.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return liste.IndexOf(value)
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return liste.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            liste.Insert(index, value)
        End Sub

        Public Overrides Sub Remove(value As Object)
            liste.Remove(value)
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            liste.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            ' An unknown name makes IndexOf give -1, so this and the lookups by name below throw
            ' ArgumentOutOfRangeException from List, where OleDbParameterCollection throws
            ' IndexOutOfRangeException.
            liste.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return liste(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return liste(IndexOf(parameterName))
        End Function

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            liste(index) = value
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            liste(IndexOf(parameterName)) = value
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return liste
            End Get
        End Property
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return MyBase.SelectCommand
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return MyBase.InsertCommand
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return MyBase.UpdateCommand
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return MyBase.DeleteCommand
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

End Namespace
