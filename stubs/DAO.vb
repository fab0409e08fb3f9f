' Stands in for DAO (the COM data access objects: DBEngine, Database, Recordset, Field) over the same SQLite
' files, through the OleDb stand-in. Only the members the program calls are here: open a database, add rows
' to a table (AddNew, Fields(name).Value, Update), run a statement, a transaction over the open databases, close.
Imports System.Data.OleDb

Namespace Global.DAO

    Public Enum UpdateTypeEnum
        dbUpdateRegular = 1
    End Enum

    Public Class DBEngine
        Private ReadOnly acik As New List(Of Database)
        Private islemler As New List(Of OleDbTransaction)

        Public Function OpenDatabase(Name As String, Optional Options As Object = Nothing, Optional [ReadOnly] As Object = Nothing, Optional Connect As Object = Nothing) As Database
            Dim d As New Database(Name)
            acik.Add(d)
            Return d
        End Function

        ' As in DAO, the transaction spans every database this engine has open.
        Public Sub BeginTrans()
            islemler = acik.Where(Function(d) d.Baglanti.State = ConnectionState.Open).Select(Function(d) d.Baglanti.BeginTransaction()).ToList()
        End Sub

        Public Sub CommitTrans()
            islemler.ForEach(Sub(t) t.Commit())
            islemler.Clear()
        End Sub

        Public Sub Rollback()
            islemler.ForEach(Sub(t) t.Rollback())
            islemler.Clear()
        End Sub
    End Class

    Public Class Database
        Friend ReadOnly Baglanti As OleDbConnection

        Friend Sub New(yol As String)
            Baglanti = New OleDbConnection("Data Source=" & yol)
            Baglanti.Open()
        End Sub

        ' A table-type recordset: only adding rows is used.
        Public Function OpenRecordset(Name As String, Optional Type As Object = Nothing, Optional Options As Object = Nothing, Optional LockEdit As Object = Nothing) As Recordset
            Return New Recordset(Me, Name)
        End Function

        Public Sub Execute(Query As String, Optional Options As Object = Nothing)
            Using k As New OleDbCommand(Query, Baglanti)
                k.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Close()
            Baglanti.Close()
        End Sub
    End Class

    Public Class Recordset
        Private ReadOnly db As Database
        Private ReadOnly tablo As String
        ' Column name -> is it a date column; names match without regard to case, as in DAO.
        Private ReadOnly alanlar As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
        Friend Tampon As Dictionary(Of String, Object)

        Friend Sub New(d As Database, ad As String)
            db = d
            tablo = ad
            Dim t = d.Baglanti.GetOleDbSchemaTable(OleDbSchemaGuid.Columns, New Object() {Nothing, Nothing, ad, Nothing})
            If t.Rows.Count = 0 Then Throw New Runtime.InteropServices.COMException("The Microsoft Jet database engine cannot find the input table or query '" & ad & "'.")
            For Each r As DataRow In t.Rows
                Dim tur As String = UCase(r("DATA_TYPE"))
                alanlar(r("COLUMN_NAME")) = tur.Contains("DATE") OrElse tur.Contains("TIME")
            Next
        End Sub

        Public ReadOnly Property Fields(Item As Object) As Field
            Get
                If Not alanlar.ContainsKey(Item) Then Throw New Runtime.InteropServices.COMException("Item not found in this collection.")
                Return New Field(Me, Item, alanlar(Item))
            End Get
        End Property

        ' Starts a new row in the buffer; a pending one not yet written is dropped, as in DAO.
        Public Sub AddNew()
            Tampon = New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        End Sub

        ' Writes the row started by AddNew (the fields given a value; the others take their defaults).
        Public Sub Update(Optional UpdateType As Integer = UpdateTypeEnum.dbUpdateRegular, Optional Force As Boolean = False)
            If Tampon Is Nothing Then Throw New Runtime.InteropServices.COMException("Update or CancelUpdate without AddNew or Edit.")
            Using k As New OleDbCommand("", db.Baglanti)
                Dim adlar As New List(Of String)
                For Each a In Tampon
                    adlar.Add("[" & a.Key & "]")
                    k.Parameters.Add(New OleDbParameter(a.Key, If(alanlar(a.Key), OleDbType.Date, OleDbType.VarWChar)) With {.Value = a.Value})
                Next
                k.CommandText = "INSERT INTO [" & tablo & "] (" & String.Join(", ", adlar) & ") VALUES (" & String.Join(", ", adlar.Select(Function(x) "?")) & ")"
                If adlar.Count = 0 Then k.CommandText = "INSERT INTO [" & tablo & "] DEFAULT VALUES"
                k.ExecuteNonQuery()
            End Using
            Tampon = Nothing
        End Sub

        ' A row started and not yet written is dropped, as in DAO.
        Public Sub Close()
            Tampon = Nothing
        End Sub
    End Class

    Public Class Field
        Private ReadOnly rs As Recordset
        Private ReadOnly ad As String
        Private ReadOnly tarihMi As Boolean

        Friend Sub New(r As Recordset, a As String, t As Boolean)
            rs = r
            ad = a
            tarihMi = t
        End Sub

        ' The value of this field in the row being added.
        Public Property Value As Object
            Get
                Dim v As Object = Nothing
                If rs.Tampon IsNot Nothing AndAlso rs.Tampon.TryGetValue(ad, v) Then Return v
                Return DBNull.Value
            End Get
            Set(value As Object)
                If rs.Tampon Is Nothing Then Throw New Runtime.InteropServices.COMException("Update or CancelUpdate without AddNew or Edit.")
                rs.Tampon(ad) = value
            End Set
        End Property
    End Class

End Namespace
