Option Strict Off
Option Explicit On

Namespace verilerDataSetTableAdapters
    
    'What every TableAdapter of the typed DataSets repeats: connection, Fill, Update and the parameterized queries.
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OrtakTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _tablo As String
        
        Private _baglanti As String
        
        Private _anahtarlar() As String
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _clearBeforeFill As Boolean = true
        
        Public Sub New(ByVal tablo As String, ByVal baglanti As String, ByVal ParamArray anahtarlar() As String)
            MyBase.New
            Me._tablo = tablo
            Me._baglanti = baglanti
            Me._anahtarlar = anahtarlar
        End Sub
        
        Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me._connection = New Global.System.Data.OleDb.OleDbConnection(Me._baglanti)
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.Doldur(dataTable, "SELECT * FROM ["& Me._tablo &"]")
        End Function
        
        Private Function Komut(ByVal sql As String, ByVal degerler() As Object) As Global.System.Data.OleDb.OleDbCommand
            Dim cmd As Global.System.Data.OleDb.OleDbCommand = New Global.System.Data.OleDb.OleDbCommand(sql, Me.Connection)
            Dim i As Integer
            For i = 0 To degerler.Length - 1
                If ((degerler(i) Is Nothing) OrElse (degerler(i) Is Global.System.DBNull.Value)) Then
                    cmd.Parameters.AddWithValue("p"& i, Global.System.DBNull.Value)
                Else
                    cmd.Parameters.AddWithValue("p"& i, degerler(i))
                End If
            Next
            Return cmd
        End Function
        
        Protected Function Doldur(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
            Dim adapter As Global.System.Data.OleDb.OleDbDataAdapter = New Global.System.Data.OleDb.OleDbDataAdapter
            adapter.SelectCommand = Me.Komut(sql, degerler)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return adapter.Fill(dataTable)
        End Function
        
        Protected Function Calistir(ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.Komut(sql, degerler)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try 
                Return command.ExecuteNonQuery
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function
        
        Protected Function Deger(ByVal sql As String, ByVal ParamArray degerler() As Object) As Object
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.Komut(sql, degerler)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try 
                Return command.ExecuteScalar
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function
        
        'The WHERE part that finds a row by its original values: the key columns, or every column when no key is given.
        Private Function Kosul(ByVal row As Global.System.Data.DataRow, ByVal degerler As Global.System.Collections.Generic.List(Of Object)) As String
            Dim kolonlar As Global.System.Collections.Generic.List(Of String) = New Global.System.Collections.Generic.List(Of String)(Me._anahtarlar)
            If (kolonlar.Count = 0) Then
                For Each kolon As Global.System.Data.DataColumn In row.Table.Columns
                    kolonlar.Add(kolon.ColumnName)
                Next
            End If
            Dim parcalar As Global.System.Collections.Generic.List(Of String) = New Global.System.Collections.Generic.List(Of String)
            For Each ad As String In kolonlar
                Dim eski As Object = row(ad, Global.System.Data.DataRowVersion.Original)
                If (eski Is Global.System.DBNull.Value) Then
                    parcalar.Add("(["& ad &"] IS NULL)")
                Else
                    parcalar.Add("(["& ad &"] = ?)")
                    degerler.Add(eski)
                End If
            Next
            Return String.Join(" AND ", parcalar.ToArray)
        End Function
        
        Public Overridable Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Dim sayi As Integer = 0
            Dim adlar As Global.System.Collections.Generic.List(Of String) = New Global.System.Collections.Generic.List(Of String)
            For Each kolon As Global.System.Data.DataColumn In dataTable.Columns
                adlar.Add("["& kolon.ColumnName &"]")
            Next
            For Each row As Global.System.Data.DataRow In dataTable.Select("", "", Global.System.Data.DataViewRowState.Deleted Or Global.System.Data.DataViewRowState.ModifiedCurrent Or Global.System.Data.DataViewRowState.Added)
                Dim degerler As Global.System.Collections.Generic.List(Of Object) = New Global.System.Collections.Generic.List(Of Object)
                Dim sql As String
                If (row.RowState = Global.System.Data.DataRowState.Deleted) Then
                    sql = "DELETE FROM ["& Me._tablo &"] WHERE "& Me.Kosul(row, degerler)
                ElseIf (row.RowState = Global.System.Data.DataRowState.Added) Then
                    degerler.AddRange(row.ItemArray)
                    sql = "INSERT INTO ["& Me._tablo &"] ("& String.Join(", ", adlar.ToArray) &") VALUES ("& String.Join(", ", Global.System.Linq.Enumerable.Repeat("?", adlar.Count).ToArray) &")"
                Else
                    degerler.AddRange(row.ItemArray)
                    sql = "UPDATE ["& Me._tablo &"] SET "& String.Join(" = ?, ", adlar.ToArray) &" = ? WHERE "& Me.Kosul(row, degerler)
                End If
                sayi = (sayi + Me.Calistir(sql, degerler.ToArray))
            Next
            dataTable.AcceptChanges
            Return sayi
        End Function
    End Class
End Namespace
