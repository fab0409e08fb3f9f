' Maps each table of verilerDataSet to an adapter built on OrtakTableAdapter. That base keeps a
' table name, a connection string and the key columns, fills DataTables through parameterized
' SELECTs, and writes a table's changes back with one generated statement per row. Subclasses
' supply their queries as SQL text plus a value list handed to Doldur, Calistir or Deger. Komut
' binds those values by position, so their order must follow the question marks.
' ProgramTableAdapter and ProgramDetayTableAdapter carry the queries shared by the four programme
' tables and their detail tables. TableAdapterManager holds one optional adapter per table, and
' UpdateAll hands each set adapter its table.
Option Strict Off
Option Explicit On

Namespace verilerDataSetTableAdapters
    
    'What every TableAdapter of the typed DataSets repeats: connection, Fill, Update and the parameterized queries.
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class OrtakTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Table name, put inside square brackets in the SELECT *, INSERT, UPDATE and DELETE texts
        ''' that this class builds.
        ''' </summary>
        Private _tablo As String
        
        ''' <summary>
        ''' Connection string, read only when Connection is first asked for and no connection has
        ''' been assigned.
        ''' </summary>
        Private _baglanti As String
        
        ''' <summary>
        ''' Key columns that identify a stored row in the generated UPDATE and DELETE. An empty
        ''' array makes Kosul match on every column of the table instead.
        ''' </summary>
        Private _anahtarlar() As String
        
        ''' <summary>
        ''' Built lazily by Connection and shared by every command this adapter creates, so all of
        ''' them see one connection's open or closed state.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        ''' <summary>
        ''' True by default, so each Doldur empties the target table first and a query replaces the
        ''' rows rather than appending to them.
        ''' </summary>
        Private _clearBeforeFill As Boolean = true
        
        ''' <summary>
        ''' tablo and baglanti are stored as given. When no key names are passed, the ParamArray
        ''' arrives as an empty array, which selects Kosul's all-column matching.
        ''' </summary>
        Public Sub New(ByVal tablo As String, ByVal baglanti As String, ByVal ParamArray anahtarlar() As String)
            MyBase.New
            Me._tablo = tablo
            Me._baglanti = baglanti
            Me._anahtarlar = anahtarlar
        End Sub
        
        ''' <summary>
        ''' The getter builds the connection from _baglanti on first use. Assigning a connection
        ''' makes every later command use it, and assigning Nothing makes the next read build a
        ''' fresh one.
        ''' </summary>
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
        
        ''' <summary>
        ''' Set to False to let successive Doldur calls accumulate into one table; calling
        ''' Ogretmen_Bul for two codes then leaves both teachers' rows in it.
        ''' </summary>
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Loads every row of the table and returns the number of rows the data adapter added.
        ''' </summary>
        Public Overridable Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return Me.Doldur(dataTable, "SELECT * FROM ["& Me._tablo &"]")
        End Function
        
        ''' <summary>
        ''' Builds a command on the shared connection with one parameter per value, named p0, p1 and
        ''' so on. OleDb binds parameters by position, so the i-th value fills the i-th question
        ''' mark in sql whatever its name.
        ''' </summary>
        Private Function Komut(ByVal sql As String, ByVal degerler() As Object) As Global.System.Data.OleDb.OleDbCommand
            Dim cmd As Global.System.Data.OleDb.OleDbCommand = New Global.System.Data.OleDb.OleDbCommand(sql, Me.Connection)
            Dim i As Integer
            ' An empty value list, as from Fill or TumunuSil, gives a command with no parameters.
            For i = 0 To degerler.Length - 1
                ' Nothing and DBNull are both sent as DBNull.Value, so a missing value reaches the
                ' database as NULL.
                If ((degerler(i) Is Nothing) OrElse (degerler(i) Is Global.System.DBNull.Value)) Then
                    cmd.Parameters.AddWithValue("p"& i, Global.System.DBNull.Value)
                Else
                    cmd.Parameters.AddWithValue("p"& i, degerler(i))
                End If
            Next
            Return cmd
        End Function
        
        ''' <summary>
        ''' Runs sql with the given values through a new OleDbDataAdapter. When the connection is
        ''' closed, the data adapter's Fill opens it and closes it again itself, so no explicit Open
        ''' is needed here.
        ''' </summary>
        Protected Function Doldur(ByVal dataTable As Global.System.Data.DataTable, ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
            Dim adapter As Global.System.Data.OleDb.OleDbDataAdapter = New Global.System.Data.OleDb.OleDbDataAdapter
            adapter.SelectCommand = Me.Komut(sql, degerler)
            ' With ClearBeforeFill False, the rows already in the table stay and the query's rows
            ' are added to them.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Return adapter.Fill(dataTable)
        End Function
        
        ''' <summary>
        ''' Executes a statement that returns no rows and gives back the affected-row count. The
        ''' connection is opened only if it is not already open, and closed afterwards only if it
        ''' was closed before. A caller that opened Connection itself therefore keeps it open across
        ''' several calls.
        ''' </summary>
        Protected Function Calistir(ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
            Dim command As Global.System.Data.OleDb.OleDbCommand = Me.Komut(sql, degerler)
            Dim previousConnectionState As Global.System.Data.ConnectionState = command.Connection.State
            ' ConnectionState is a flag set, so the And tests only whether the Open bit is
            ' present.
            If ((command.Connection.State And Global.System.Data.ConnectionState.Open) _
                        <> Global.System.Data.ConnectionState.Open) Then
                command.Connection.Open
            End If
            Try 
                ' The Finally block also runs when ExecuteNonQuery throws, so a connection opened
                ' here is closed again while the exception still reaches the caller.
                Return command.ExecuteNonQuery
            Finally
                ' A connection the caller had left open is never closed here.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    command.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Uses the same open and close handling as Calistir around ExecuteScalar. ExecuteScalar
        ''' returns the first column of the first row, or Nothing when the query yields no row.
        ''' </summary>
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
            ' Works on a copy of the key names, so that adding every column name below leaves
            ' _anahtarlar empty for the next call.
            Dim kolonlar As Global.System.Collections.Generic.List(Of String) = New Global.System.Collections.Generic.List(Of String)(Me._anahtarlar)
            If (kolonlar.Count = 0) Then
                ' With no keys, every column takes part, so the row is found only if none of its
                ' stored values differs from what was read.
                For Each kolon As Global.System.Data.DataColumn In row.Table.Columns
                    kolonlar.Add(kolon.ColumnName)
                Next
            End If
            Dim parcalar As Global.System.Collections.Generic.List(Of String) = New Global.System.Collections.Generic.List(Of String)
            For Each ad As String In kolonlar
                ' The Original version holds the values as they were read or last accepted, which
                ' is what the database still has. For a deleted row it is the only version that
                ' can be read.
                Dim eski As Object = row(ad, Global.System.Data.DataRowVersion.Original)
                ' NULL never equals a parameter in SQL, so a null original is tested with IS NULL
                ' and adds no value, keeping degerler in step with the question marks.
                If (eski Is Global.System.DBNull.Value) Then
                    parcalar.Add("(["& ad &"] IS NULL)")
                Else
                    parcalar.Add("(["& ad &"] = ?)")
                    ' Appended after whatever the caller already put in degerler. For an UPDATE,
                    ' the SET values come first, matching their place in the text.
                    degerler.Add(eski)
                End If
            Next
            ' For example, keys program_kodu and ogretmen_kodu with originals P1 and null give
            ' ([program_kodu] = ?) AND ([ogretmen_kodu] IS NULL), and only P1 is added to the
            ' values.
            Return String.Join(" AND ", parcalar.ToArray)
        End Function
        
        ''' <summary>
        ''' Sends each deleted, modified and added row as its own statement through Calistir, then
        ''' accepts all changes and returns the summed affected-row counts. An exception part way
        ''' stops the loop: rows already sent stay written, AcceptChanges is not reached, and every
        ''' row keeps its state.
        ''' </summary>
        Public Overridable Function Update(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Dim sayi As Integer = 0
            ' Every column of the table, bracketed, in column order. INSERT and UPDATE rely on
            ' this order matching ItemArray.
            Dim adlar As Global.System.Collections.Generic.List(Of String) = New Global.System.Collections.Generic.List(Of String)
            For Each kolon As Global.System.Data.DataColumn In dataTable.Columns
                adlar.Add("["& kolon.ColumnName &"]")
            Next
            ' Asks for rows by state, since deleted rows are hidden from an ordinary Select.
            ' Unchanged rows are not returned, and ModifiedCurrent yields the current values of
            ' edited rows.
            For Each row As Global.System.Data.DataRow In dataTable.Select("", "", Global.System.Data.DataViewRowState.Deleted Or Global.System.Data.DataViewRowState.ModifiedCurrent Or Global.System.Data.DataViewRowState.Added)
                Dim degerler As Global.System.Collections.Generic.List(Of Object) = New Global.System.Collections.Generic.List(Of Object)
                Dim sql As String
                If (row.RowState = Global.System.Data.DataRowState.Deleted) Then
                    ' For a deleted row, the WHERE part supplies all the parameters.
                    sql = "DELETE FROM ["& Me._tablo &"] WHERE "& Me.Kosul(row, degerler)
                ElseIf (row.RowState = Global.System.Data.DataRowState.Added) Then
                    ' For an added row, every column value is sent in column order, keys included.
                    ' Three columns a, b and c give INSERT INTO [t] ([a], [b], [c]) VALUES (?, ?,
                    ' ?).
                    degerler.AddRange(row.ItemArray)
                    sql = "INSERT INTO ["& Me._tablo &"] ("& String.Join(", ", adlar.ToArray) &") VALUES ("& String.Join(", ", Global.System.Linq.Enumerable.Repeat("?", adlar.Count).ToArray) &")"
                Else
                    ' Current values go first for the SET list, then Kosul appends the original
                    ' key values. Columns a and b with key a give SET [a] = ?, [b] = ? WHERE ([a]
                    ' = ?) with the values new a, new b, old a, so a changed key value is written
                    ' as well.
                    degerler.AddRange(row.ItemArray)
                    sql = "UPDATE ["& Me._tablo &"] SET "& String.Join(" = ?, ", adlar.ToArray) &" = ? WHERE "& Me.Kosul(row, degerler)
                End If
                ' A statement that matches no stored row adds 0 and raises no error.
                sayi = (sayi + Me.Calistir(sql, degerler.ToArray))
            Next
            ' Removes the deleted rows and marks the added and modified ones unchanged, so a
            ' second Update sends nothing.
            dataTable.AcceptChanges
            Return sayi
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class kurumTableAdapter
        Inherits OrtakTableAdapter
        
        ''' <summary>
        ''' No key columns are given, so Update matches kurum rows on every column.
        ''' </summary>
        Public Sub New()
            MyBase.New("kurum", My.Settings.verilerConnectionString)
        End Sub
        
        'The table holds the one row of the school, updated in place.
        Public Overridable Function bilgi_guncelle(ByVal kurum_adi As String, ByVal il_ilce As String, ByVal duzenleyen_ad As String, ByVal duzenleyen_unvan As String, ByVal onaylayan_ad As String, ByVal onaylayan_unvan As String, ByVal veriyolu As String, ByVal mudur_sabit_ekders As Integer, ByVal mudury_sabit_ekders As Integer, ByVal hesaplama_yontemi As String, ByVal mudur_sabit_pt As Integer, ByVal mudur_sabit_sl As Integer, ByVal mudur_sabit_cr As Integer, ByVal mudur_sabit_pr As Integer, ByVal mudur_sabit_cm As Integer, ByVal mudury_sabit_pt As Integer, ByVal mudury_sabit_sl As Integer, ByVal mudury_sabit_cr As Integer, ByVal mudury_sabit_pr As Integer, ByVal mudury_sabit_cm As Integer, ByVal mudurby_sabit_pt As Integer, ByVal mudurby_sabit_sl As Integer, ByVal mudurby_sabit_cr As Integer, ByVal mudurby_sabit_pr As Integer, ByVal mudurby_sabit_cm As Integer, ByVal rehberlikci_sabit_pt As Integer, ByVal rehberlikci_sabit_sl As Integer, ByVal rehberlikci_sabit_cr As Integer, ByVal rehberlikci_sabit_pr As Integer, ByVal rehberlikci_sabit_cm As Integer, ByVal panmy_sabit_pt As Integer, ByVal panmy_sabit_sl As Integer, ByVal panmy_sabit_cr As Integer, ByVal panmy_sabit_pr As Integer, ByVal panmy_sabit_cm As Integer) As Integer
            ' The statement has no WHERE, so every kurum row takes these values. The 35 values are
            ' bound in the order of the question marks, which must stay aligned with the parameter
            ' list.
            Return Me.Calistir("UPDATE kurum SET kurum_adi = ?, il_ilce = ?, duzenleyen_ad = ?, duzenleyen_unvan = ?, onaylayan_ad = ?, onaylayan_unvan = ?, veriyolu = ?, mudur_sabit_ekders = ?, mudury_sabit_ekders = ?, hesaplama_yontemi = ?, mudur_sabit_pt = ?, mudur_sabit_sl = ?, mudur_sabit_cr = ?, mudur_sabit_pr = ?, mudur_sabit_cm = ?, mudury_sabit_pt = ?, mudury_sabit_sl = ?, mudury_sabit_cr = ?, mudury_sabit_pr = ?, mudury_sabit_cm = ?, mudurby_sabit_pt = ?, mudurby_sabit_sl = ?, mudurby_sabit_cr = ?, mudurby_sabit_pr = ?, mudurby_sabit_cm = ?, rehberlikci_sabit_pt = ?, rehberlikci_sabit_sl = ?, rehberlikci_sabit_cr = ?, rehberlikci_sabit_pr = ?, rehberlikci_sabit_cm = ?, panmy_sabit_pt = ?, panmy_sabit_sl = ?, panmy_sabit_cr = ?, panmy_sabit_pr = ?, panmy_sabit_cm = ?", kurum_adi, il_ilce, duzenleyen_ad, duzenleyen_unvan, onaylayan_ad, onaylayan_unvan, veriyolu, mudur_sabit_ekders, mudury_sabit_ekders, hesaplama_yontemi, mudur_sabit_pt, mudur_sabit_sl, mudur_sabit_cr, mudur_sabit_pr, mudur_sabit_cm, mudury_sabit_pt, mudury_sabit_sl, mudury_sabit_cr, mudury_sabit_pr, mudury_sabit_cm, mudurby_sabit_pt, mudurby_sabit_sl, mudurby_sabit_cr, mudurby_sabit_pr, mudurby_sabit_cm, rehberlikci_sabit_pt, rehberlikci_sabit_sl, rehberlikci_sabit_cr, rehberlikci_sabit_pr, rehberlikci_sabit_cm, panmy_sabit_pt, panmy_sabit_sl, panmy_sabit_cr, panmy_sabit_pr, panmy_sabit_cm)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class kurulum_bilgiTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            ' Update finds kurulum_bilgi rows by kod alone.
            MyBase.New("kurulum_bilgi", My.Settings.verilerConnectionString, "kod")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ogretmenlerTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            ' Rows written through Update are found by ogretmen_kodu alone.
            MyBase.New("ogretmenler", My.Settings.verilerConnectionString, "ogretmen_kodu")
        End Sub
        
        Public Overridable Function Ogretmen_Bul(ByVal dataTable As verilerDataSet.ogretmenlerDataTable, ByVal ogretmen_kodu As String) As Integer
            ' Returns 0 and, with ClearBeforeFill, leaves the table empty when no teacher has that
            ' code.
            Return Me.Doldur(dataTable, "SELECT * FROM ogretmenler WHERE ogretmen_kodu = ?", ogretmen_kodu)
        End Function
        
        Public Overridable Function Ada_Gore_Bul(ByVal dataTable As verilerDataSet.ogretmenlerDataTable, ByVal adi As String) As Integer
            ' Exact equality on adi, so two teachers with the same name both come back.
            Return Me.Doldur(dataTable, "SELECT * FROM ogretmenler WHERE adi = ?", adi)
        End Function
        
        Public Overridable Function Ogretmen_Turune_Gore_Bul(ByVal dataTable As verilerDataSet.ogretmenlerDataTable, ByVal ders_ucretli As String) As Integer
            ' ders_ucretli is compared as text with the value passed.
            Return Me.Doldur(dataTable, "SELECT * FROM ogretmenler WHERE ders_ucretli = ?", ders_ucretli)
        End Function
        
        Public Overridable Function Insert(ByVal ogretmen_kodu As String, ByVal adi As String, ByVal bransi As String, ByVal maas_karsiligi As Integer, ByVal saymanlik_no As String, ByVal tc_no As String, ByVal unvan_adi As String, ByVal unvan_kodu As String, ByVal planlama As Integer, ByVal rehberlik As String, ByVal ders_ucretli As String, ByVal kulup As String, ByVal yuksek_lisans As String, ByVal rehberlik_kulup_isle As String) As Integer
            ' Fourteen values in column-list order. maas_karsiligi and planlama go as Integer and
            ' the rest as strings, and a string that is Nothing is stored as NULL through Komut.
            Return Me.Calistir("INSERT INTO ogretmenler (ogretmen_kodu, adi, bransi, maas_karsiligi, saymanlik_no, tc_no, unvan_adi, unvan_kodu, planlama, rehberlik, ders_ucretli, kulup, yuksek_lisans, rehberlik_kulup_isle) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", ogretmen_kodu, adi, bransi, maas_karsiligi, saymanlik_no, tc_no, unvan_adi, unvan_kodu, planlama, rehberlik, ders_ucretli, kulup, yuksek_lisans, rehberlik_kulup_isle)
        End Function
        
        Public Overridable Function Ad_Brans_Guncelle(ByVal adi As String, ByVal bransi As String, ByVal ogretmen_kodu As String) As Integer
            ' The code comes last because it fills the WHERE's question mark.
            Return Me.Calistir("UPDATE ogretmenler SET adi = ?, bransi = ? WHERE ogretmen_kodu = ?", adi, bransi, ogretmen_kodu)
        End Function
        
        Public Overridable Function guncelle2(ByVal adi As String, ByVal bransi As String, ByVal unvan_kodu As String, ByVal unvan_adi As String, ByVal tc_no As String, ByVal saymanlik_no As String, ByVal maas_karsiligi As Integer, ByVal planlama As Integer, ByVal rehberlik As String, ByVal ders_ucretli As String, ByVal kulup As String, ByVal yuksek_lisans As String, ByVal rehberlik_kulup_isle As String, ByVal ogretmen_kodu As String) As Integer
            ' Rewrites every column except the code. The order differs from Insert (unvan_kodu
            ' before unvan_adi, tc_no before saymanlik_no), so arguments must follow this
            ' signature.
            Return Me.Calistir("UPDATE ogretmenler SET adi = ?, bransi = ?, unvan_kodu = ?, unvan_adi = ?, tc_no = ?, saymanlik_no = ?, maas_karsiligi = ?, planlama = ?, rehberlik = ?, ders_ucretli = ?, kulup = ?, yuksek_lisans = ?, rehberlik_kulup_isle = ? WHERE ogretmen_kodu = ?", adi, bransi, unvan_kodu, unvan_adi, tc_no, saymanlik_no, maas_karsiligi, planlama, rehberlik, ders_ucretli, kulup, yuksek_lisans, rehberlik_kulup_isle, ogretmen_kodu)
        End Function
        
        Public Overridable Function Ogretmen_Sil(ByVal ogretmen_kodu As String) As Integer
            ' Only the ogretmenler row is removed; ek_ders_bilgileri rows with the same code are
            ' left to that adapter's Ogretmen_Sil.
            Return Me.Calistir("DELETE FROM ogretmenler WHERE ogretmen_kodu = ?", ogretmen_kodu)
        End Function
        
        Public Overridable Function TumunuSil() As Integer
            ' Empties the table and returns the number of rows deleted.
            Return Me.Calistir("DELETE FROM ogretmenler")
        End Function
        
        Public Overridable Function rk_guncelle(ByVal rehberlik_kulup_isle As String) As Integer
            ' The statement has no WHERE, so every teacher gets the same value.
            Return Me.Calistir("UPDATE ogretmenler SET rehberlik_kulup_isle = ?", rehberlik_kulup_isle)
        End Function
        
        Public Overridable Function rk_isle(ByVal rehberlik_kulup_isle As String) As Integer
            ' Runs the same statement as rk_guncelle.
            Return Me.Calistir("UPDATE ogretmenler SET rehberlik_kulup_isle = ?", rehberlik_kulup_isle)
        End Function
        
        'The duty day goes into rehberlik of the teacher with that name.
        Public Overridable Function Nobet_Gunu_Guncelle(ByVal rehberlik As String, ByVal adi As String) As Integer
            ' Every teacher with exactly that name is updated, and the count of those rows is
            ' returned.
            Return Me.Calistir("UPDATE ogretmenler SET rehberlik = ? WHERE adi = ?", rehberlik, adi)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ek_ders_bilgileriTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            ' Update identifies a row by teacher code and extra-lesson code together.
            MyBase.New("ek_ders_bilgileri", My.Settings.verilerConnectionString, "ogretmen_kodu", "ek_ders_kodu")
        End Sub
        
        Public Overridable Function Ogretmen_Bul(ByVal dataTable As verilerDataSet.ek_ders_bilgileriDataTable, ByVal ogretmen_kodu As String) As Integer
            ' Gives all extra-lesson rows of one teacher.
            Return Me.Doldur(dataTable, "SELECT * FROM ek_ders_bilgileri WHERE ogretmen_kodu = ?", ogretmen_kodu)
        End Function
        
        Public Overridable Function Insert(ByVal ogretmen_kodu As String, ByVal ek_ders_kodu As String, ByVal ek_ders_adi As String) As Integer
            ' Inserts without checking for an existing pair; Ek_Ders_Kodunu_Say can tell
            ' beforehand whether the pair is already stored.
            Return Me.Calistir("INSERT INTO ek_ders_bilgileri (ogretmen_kodu, ek_ders_kodu, ek_ders_adi) VALUES (?, ?, ?)", ogretmen_kodu, ek_ders_kodu, ek_ders_adi)
        End Function
        
        Public Overridable Function Ogretmen_Sil(ByVal ogretmen_kodu As String) As Integer
            ' Deletes every extra-lesson row of the teacher.
            Return Me.Calistir("DELETE FROM ek_ders_bilgileri WHERE ogretmen_kodu = ?", ogretmen_kodu)
        End Function
        
        Public Overridable Function Ek_Ders_Sil(ByVal ogretmen_kodu As String, ByVal ek_ders_kodu As String) As Integer
            ' Deletes only the row with both codes.
            Return Me.Calistir("DELETE FROM ek_ders_bilgileri WHERE ogretmen_kodu = ? AND ek_ders_kodu = ?", ogretmen_kodu, ek_ders_kodu)
        End Function
        
        Public Overridable Function TumunuSil() As Integer
            Return Me.Calistir("DELETE FROM ek_ders_bilgileri")
        End Function
        
        Public Overridable Function Ek_Ders_Kodunu_Say(ByVal ogretmen_kodu As String, ByVal ek_ders_kodu As String) As Global.System.Nullable(Of Integer)
            ' COUNT(*) always yields one row, so the scalar is never Nothing. The returned
            ' Nullable always has a value, 0 when the pair is absent.
            Return CType(Me.Deger("SELECT COUNT(*) FROM ek_ders_bilgileri WHERE ogretmen_kodu = ? AND ek_ders_kodu = ?", ogretmen_kodu, ek_ders_kodu),Integer)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class Planlama_KalemleriTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            ' Update identifies a row by ek_ders_kodu alone.
            MyBase.New("Planlama_Kalemleri", My.Settings.verilerConnectionString, "ek_ders_kodu")
        End Sub
        
        Public Overridable Function Insert(ByVal ek_ders_kodu As String, ByVal ek_ders_adi As String) As Integer
            Return Me.Calistir("INSERT INTO Planlama_Kalemleri (ek_ders_kodu, ek_ders_adi) VALUES (?, ?)", ek_ders_kodu, ek_ders_adi)
        End Function
        
        Public Overridable Function TumunuSil() As Integer
            ' Empties the table and returns the number of rows deleted.
            Return Me.Calistir("DELETE FROM Planlama_Kalemleri")
        End Function
        
        Public Overridable Function Bu_Kalemden_Kac_Var(ByVal ek_ders_kodu As String) As Global.System.Nullable(Of Integer)
            ' As with Ek_Ders_Kodunu_Say, the count is always present; a value above 0 means the
            ' code is already stored.
            Return CType(Me.Deger("SELECT COUNT(*) FROM Planlama_Kalemleri WHERE ek_ders_kodu = ?", ek_ders_kodu),Integer)
        End Function
    End Class
    
    '''<summary>
    '''What the four programme adapters share (ders, dyk, acik lise, egzersiz).
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class ProgramTableAdapter
        Inherits OrtakTableAdapter
        
        ''' <summary>
        ''' Holds the same name as the base class's table, kept so the shared queries here can
        ''' insert it into their SQL, where it appears without brackets.
        ''' </summary>
        Protected tablo As String
        
        Public Sub New(ByVal tablo As String)
            ' Every programme table is keyed by program_kodu for Update.
            MyBase.New(tablo, My.Settings.verilerConnectionString, "program_kodu")
            Me.tablo = tablo
        End Sub
        
        Public Overridable Function Insert(ByVal program_kodu As String, ByVal baslangic_tarihi As Date, ByVal bitis_tarihi As Date) As Integer
            ' The Date values are sent whole, time part included, which matters for the =
            ' comparisons in the queries below.
            Return Me.Calistir("INSERT INTO "& Me.tablo &" (program_kodu, baslangic_tarihi, bitis_tarihi) VALUES (?, ?, ?)", program_kodu, baslangic_tarihi, bitis_tarihi)
        End Function
        
        'With one date in every place: the programmes whose range holds that date. With the new range's end and
        'start first: every programme whose range overlaps it.
        Public Overridable Function Cakisma_Kontrol(ByVal dataTable As Global.System.Data.DataTable, ByVal tarih1 As Date, ByVal tarih2 As Date, ByVal tarih3 As Date, ByVal tarih4 As Date) As Integer
            ' Suppose a stored programme spans days 1 to 10 and a new one days 5 to 20, called as
            ' (20, 5, 5, 20). Since 1 <= 20 and 10 >= 5, the stored row comes back. The two
            ' equality tests add programmes that start on tarih3 or end on tarih4.
            Return Me.Doldur(dataTable, "SELECT * FROM "& Me.tablo &" WHERE (baslangic_tarihi <= ? AND bitis_tarihi >= ?) OR (baslangic_tarihi = ?) OR (bitis_tarihi = ?)", tarih1, tarih2, tarih3, tarih4)
        End Function
        
        'The same, leaving out the programme being edited.
        Public Overridable Function Cakisma_Kontrol_Guncelleme_Ekrani(ByVal dataTable As Global.System.Data.DataTable, ByVal tarih1 As Date, ByVal program_kodu1 As String, ByVal tarih2 As Date, ByVal program_kodu2 As String, ByVal tarih3 As Date, ByVal program_kodu3 As String, ByVal tarih4 As Date) As Integer
            ' Parameter order is tarih1 and a code for the same-start test, tarih2 and a code for
            ' the same-end test, then tarih3, a code and tarih4 for the overlap test. Passing the
            ' edited programme's code in all three places leaves it out of every test.
            Return Me.Doldur(dataTable, "SELECT * FROM "& Me.tablo &" WHERE (baslangic_tarihi = ? AND program_kodu <> ?) OR (bitis_tarihi = ? AND program_kodu <> ?) OR (baslangic_tarihi <= ? AND program_kodu <> ? AND bitis_tarihi >= ?)", tarih1, program_kodu1, tarih2, program_kodu2, tarih3, program_kodu3, tarih4)
        End Function
        
        Public Overridable Function TarihGuncelle(ByVal baslangic_tarihi As Date, ByVal bitis_tarihi As Date, ByVal program_kodu As String) As Integer
            ' Changes only one programme's dates; its detail rows keep their program_kodu.
            Return Me.Calistir("UPDATE "& Me.tablo &" SET baslangic_tarihi = ?, bitis_tarihi = ? WHERE program_kodu = ?", baslangic_tarihi, bitis_tarihi, program_kodu)
        End Function
        
        Public Overridable Function Sil(ByVal program_kodu As String) As Integer
            ' The detail table is not touched; its rows are deleted by
            ' ProgramDetayTableAdapter.Sil with the same code.
            Return Me.Calistir("DELETE FROM "& Me.tablo &" WHERE program_kodu = ?", program_kodu)
        End Function
        
        Public Overridable Function Tumunu_Sil() As Integer
            ' Empties the whole programme table and returns the number of rows deleted.
            Return Me.Calistir("DELETE FROM "& Me.tablo)
        End Function
    End Class
    
    '''<summary>
    '''What the four programme detail adapters share.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Public Class ProgramDetayTableAdapter
        Inherits OrtakTableAdapter
        
        ''' <summary>
        ''' Detail table name, put into the queries without brackets.
        ''' </summary>
        Protected tablo As String
        
        ''' <summary>
        ''' The programme table whose date ranges Tarihlerarasi_Ogretmen_Programi checks through its
        ''' subquery.
        ''' </summary>
        Protected programTablosu As String
        
        Public Sub New(ByVal tablo As String, ByVal programTablosu As String)
            ' Update identifies a detail row by programme code and teacher code together.
            MyBase.New(tablo, My.Settings.verilerConnectionString, "program_kodu", "ogretmen_kodu")
            Me.tablo = tablo
            Me.programTablosu = programTablosu
        End Sub
        
        Public Overridable Function ProgramBul(ByVal dataTable As Global.System.Data.DataTable, ByVal program_kodu As String) As Integer
            ' Gives the rows of every teacher in one programme.
            Return Me.Doldur(dataTable, "SELECT * FROM "& Me.tablo &" WHERE program_kodu = ?", program_kodu)
        End Function
        
        'The teacher's rows of the programmes whose range covers the week from baslangic to bitis.
        Public Overridable Function Tarihlerarasi_Ogretmen_Programi(ByVal dataTable As Global.System.Data.DataTable, ByVal baslangic As Date, ByVal bitis As Date, ByVal ogretmen_kodu As String) As Integer
            ' A programme qualifies only if it starts on or before baslangic and ends on or after
            ' bitis, so it covers the whole span. With a week of days 7 to 13, a programme over
            ' days 1 to 30 qualifies and one over days 10 to 30 does not.
            Return Me.Doldur(dataTable, "SELECT * FROM "& Me.tablo &" WHERE program_kodu IN (SELECT program_kodu FROM "& Me.programTablosu &" WHERE baslangic_tarihi <= ? AND bitis_tarihi >= ?) AND ogretmen_kodu = ?", baslangic, bitis, ogretmen_kodu)
        End Function
        
        Public Overridable Function Sil(ByVal program_kodu As String) As Integer
            ' Deletes all detail rows of the programme.
            Return Me.Calistir("DELETE FROM "& Me.tablo &" WHERE program_kodu = ?", program_kodu)
        End Function
        
        Public Overridable Function Tumunu_Sil() As Integer
            ' Empties the whole detail table.
            Return Me.Calistir("DELETE FROM "& Me.tablo)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ders_programlariTableAdapter
        Inherits ProgramTableAdapter
        
        Public Sub New()
            ' Uses the queries inherited from ProgramTableAdapter on ders_programlari.
            MyBase.New("ders_programlari")
        End Sub
        
        'Lesson programmes: the callers pass date, code, date, date, code, date, code.
        Public Shadows Function Cakisma_Kontrol_Guncelleme_Ekrani(ByVal dataTable As Global.System.Data.DataTable, ByVal tarih1 As Date, ByVal program_kodu1 As String, ByVal tarih2 As Date, ByVal tarih3 As Date, ByVal program_kodu2 As String, ByVal tarih4 As Date, ByVal program_kodu3 As String) As Integer
            ' This uses Shadows, not Overrides, because the signature differs, so a call through a
            ' ProgramTableAdapter reference runs the base version with its own parameter order.
            ' Here the first three values feed the overlap test, the next two the same-start test
            ' and the last two the same-end test.
            Return Me.Doldur(dataTable, "SELECT * FROM ders_programlari WHERE (baslangic_tarihi <= ? AND program_kodu <> ? AND bitis_tarihi >= ?) OR (baslangic_tarihi = ? AND program_kodu <> ?) OR (bitis_tarihi = ? AND program_kodu <> ?)", tarih1, program_kodu1, tarih2, tarih3, program_kodu2, tarih4, program_kodu3)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class ders_programlari_detayTableAdapter
        Inherits ProgramDetayTableAdapter
        
        Public Sub New()
            ' The range subquery of Tarihlerarasi_Ogretmen_Programi reads ders_programlari.
            MyBase.New("ders_programlari_detay", "ders_programlari")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dyk_programlariTableAdapter
        Inherits ProgramTableAdapter
        
        Public Sub New()
            ' Uses the inherited programme queries, including the base
            ' Cakisma_Kontrol_Guncelleme_Ekrani order, on dyk_programlari.
            MyBase.New("dyk_programlari")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class dyk_programlari_detayTableAdapter
        Inherits ProgramDetayTableAdapter
        
        Public Sub New()
            ' The range subquery reads dyk_programlari.
            MyBase.New("dyk_programlari_detay", "dyk_programlari")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class acik_lise_programiTableAdapter
        Inherits ProgramTableAdapter
        
        Public Sub New()
            ' Uses the inherited programme queries on acik_lise_programi.
            MyBase.New("acik_lise_programi")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class acik_lise_programi_detayTableAdapter
        Inherits ProgramDetayTableAdapter
        
        Public Sub New()
            ' The range subquery reads acik_lise_programi.
            MyBase.New("acik_lise_programi_detay", "acik_lise_programi")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class egzersiz_programiTableAdapter
        Inherits ProgramTableAdapter
        
        Public Sub New()
            ' Uses the inherited programme queries on egzersiz_programi.
            MyBase.New("egzersiz_programi")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class egzersiz_programi_detayTableAdapter
        Inherits ProgramDetayTableAdapter
        
        Public Sub New()
            ' The range subquery reads egzersiz_programi.
            MyBase.New("egzersiz_programi_detay", "egzersiz_programi")
        End Sub
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class devamsizlikTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            ' Update identifies a record by kayit_no alone.
            MyBase.New("devamsizlik", My.Settings.verilerConnectionString, "kayit_no")
        End Sub
        
        Public Overridable Function ogretmene_gore_bul(ByVal dataTable As verilerDataSet.devamsizlikDataTable, ByVal ogretmen_no As String) As Integer
            ' Gives every record whose ogretmen_no equals the value given.
            Return Me.Doldur(dataTable, "SELECT * FROM devamsizlik WHERE ogretmen_no = ?", ogretmen_no)
        End Function
        
        Public Overridable Function Insert(ByVal kayit_no As String, ByVal ogretmen_no As String, ByVal baslangic As Date, ByVal bitis As Date, ByVal turu As String, ByVal aciklama As String, ByVal ozur_durumu As String) As Integer
            ' Stores one record with its date range; the per-day rows live in devamsizlik_detay,
            ' linked by devamsizlik_kayit_no.
            Return Me.Calistir("INSERT INTO devamsizlik (kayit_no, ogretmen_no, baslangic, bitis, turu, aciklama, ozur_durumu) VALUES (?, ?, ?, ?, ?, ?, ?)", kayit_no, ogretmen_no, baslangic, bitis, turu, aciklama, ozur_durumu)
        End Function
        
        Public Overridable Function Kayit_Noya_Gore_SIL(ByVal kayit_no As String) As Integer
            ' Deletes only the record; devamsizlik_detay rows with that number stay until that
            ' adapter's Sil is called.
            Return Me.Calistir("DELETE FROM devamsizlik WHERE kayit_no = ?", kayit_no)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class devamsizlik_detayTableAdapter
        Inherits OrtakTableAdapter
        
        Public Sub New()
            ' Update identifies a day row by record number and date together.
            MyBase.New("devamsizlik_detay", My.Settings.verilerConnectionString, "devamsizlik_kayit_no", "tarih")
        End Sub
        
        Public Overridable Function Tarihe_Gore_Bul(ByVal dataTable As verilerDataSet.devamsizlik_detayDataTable, ByVal tarih As Date, ByVal ogretmen_no As String) As Integer
            ' Equality on tarih, so a stored value with a time part does not match a date-only
            ' argument.
            Return Me.Doldur(dataTable, "SELECT * FROM devamsizlik_detay WHERE tarih = ? AND ogretmen_no = ?", tarih, ogretmen_no)
        End Function
        
        Public Overridable Function Tarihler_Arasi_Devamsizlik(ByVal dataTable As verilerDataSet.devamsizlik_detayDataTable, ByVal baslangic As Date, ByVal bitis As Date, ByVal ogretmen_no As String) As Integer
            ' Both ends are inclusive: a baslangic of day 1 and a bitis of day 7 return days 1
            ' through 7.
            Return Me.Doldur(dataTable, "SELECT * FROM devamsizlik_detay WHERE tarih >= ? AND tarih <= ? AND ogretmen_no = ?", baslangic, bitis, ogretmen_no)
        End Function
        
        Public Overridable Function Insert(ByVal devamsizlik_kayit_no As String, ByVal ogretmen_no As String, ByVal tarih As Date, ByVal turu As String, ByVal ozur_durumu As String) As Integer
            ' Adds one day of a record.
            Return Me.Calistir("INSERT INTO devamsizlik_detay (devamsizlik_kayit_no, ogretmen_no, tarih, turu, ozur_durumu) VALUES (?, ?, ?, ?, ?)", devamsizlik_kayit_no, ogretmen_no, tarih, turu, ozur_durumu)
        End Function
        
        Public Overridable Function Sil(ByVal devamsizlik_kayit_no As String) As Integer
            ' Deletes every day row of the record and returns how many were deleted.
            Return Me.Calistir("DELETE FROM devamsizlik_detay WHERE devamsizlik_kayit_no = ?", devamsizlik_kayit_no)
        End Function
    End Class
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        ''' <summary>
        ''' Each adapter field stays Nothing until its property is set, and only set adapters are
        ''' listed by Adapterler.
        ''' </summary>
        Private _kurumTableAdapter As kurumTableAdapter
        
        Private _kurulum_bilgiTableAdapter As kurulum_bilgiTableAdapter
        
        Private _ogretmenlerTableAdapter As ogretmenlerTableAdapter
        
        Private _ek_ders_bilgileriTableAdapter As ek_ders_bilgileriTableAdapter
        
        Private _Planlama_KalemleriTableAdapter As Planlama_KalemleriTableAdapter
        
        Private _ders_programlariTableAdapter As ders_programlariTableAdapter
        
        Private _ders_programlari_detayTableAdapter As ders_programlari_detayTableAdapter
        
        Private _dyk_programlariTableAdapter As dyk_programlariTableAdapter
        
        Private _dyk_programlari_detayTableAdapter As dyk_programlari_detayTableAdapter
        
        Private _acik_lise_programiTableAdapter As acik_lise_programiTableAdapter
        
        Private _acik_lise_programi_detayTableAdapter As acik_lise_programi_detayTableAdapter
        
        Private _egzersiz_programiTableAdapter As egzersiz_programiTableAdapter
        
        Private _egzersiz_programi_detayTableAdapter As egzersiz_programi_detayTableAdapter
        
        Private _devamsizlikTableAdapter As devamsizlikTableAdapter
        
        Private _devamsizlik_detayTableAdapter As devamsizlik_detayTableAdapter
        
        ''' <summary>
        ''' Like every adapter held here, the yedek and yedek2 ones must derive from
        ''' OrtakTableAdapter, because Adapterler stores them under that type.
        ''' </summary>
        Private _yedek_bilgiTableAdapter As yedek_bilgiTableAdapter
        
        Private _yedek_dagilimTableAdapter As yedek_dagilimTableAdapter
        
        Private _yedek_rehberlik_kulupTableAdapter As yedek_rehberlik_kulupTableAdapter
        
        Private _Yedek_Sabit_HucrelerTableAdapter As Yedek_Sabit_HucrelerTableAdapter
        
        Private _yedek2_ana_tabloTableAdapter As yedek2_ana_tabloTableAdapter
        
        Private _yedek2_bilgiTableAdapter As yedek2_bilgiTableAdapter
        
        Private _yedek2_dgv6TableAdapter As yedek2_dgv6TableAdapter
        
        Private _yedek2_dgv7TableAdapter As yedek2_dgv7TableAdapter
        
        Private _yedek2_tatilTableAdapter As yedek2_tatilTableAdapter
        
        Private _yedek2_isleme_kapali_satirlarTableAdapter As yedek2_isleme_kapali_satirlarTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        ''' <summary>
        ''' When assigned, Connection returns this instead of an adapter's. UpdateAll does not pass
        ''' it on, so each adapter keeps writing through its own connection.
        ''' </summary>
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting any adapter property to Nothing takes that table out of Adapterler and so out of
        ''' UpdateAll.
        ''' </summary>
        Public Property kurumTableAdapter() As kurumTableAdapter
            Get
                Return Me._kurumTableAdapter
            End Get
            Set
                Me._kurumTableAdapter = value
            End Set
        End Property
        
        Public Property kurulum_bilgiTableAdapter() As kurulum_bilgiTableAdapter
            Get
                Return Me._kurulum_bilgiTableAdapter
            End Get
            Set
                Me._kurulum_bilgiTableAdapter = value
            End Set
        End Property
        
        Public Property ogretmenlerTableAdapter() As ogretmenlerTableAdapter
            Get
                Return Me._ogretmenlerTableAdapter
            End Get
            Set
                Me._ogretmenlerTableAdapter = value
            End Set
        End Property
        
        Public Property ek_ders_bilgileriTableAdapter() As ek_ders_bilgileriTableAdapter
            Get
                Return Me._ek_ders_bilgileriTableAdapter
            End Get
            Set
                Me._ek_ders_bilgileriTableAdapter = value
            End Set
        End Property
        
        Public Property Planlama_KalemleriTableAdapter() As Planlama_KalemleriTableAdapter
            Get
                Return Me._Planlama_KalemleriTableAdapter
            End Get
            Set
                Me._Planlama_KalemleriTableAdapter = value
            End Set
        End Property
        
        Public Property ders_programlariTableAdapter() As ders_programlariTableAdapter
            Get
                Return Me._ders_programlariTableAdapter
            End Get
            Set
                Me._ders_programlariTableAdapter = value
            End Set
        End Property
        
        Public Property ders_programlari_detayTableAdapter() As ders_programlari_detayTableAdapter
            Get
                Return Me._ders_programlari_detayTableAdapter
            End Get
            Set
                Me._ders_programlari_detayTableAdapter = value
            End Set
        End Property
        
        Public Property dyk_programlariTableAdapter() As dyk_programlariTableAdapter
            Get
                Return Me._dyk_programlariTableAdapter
            End Get
            Set
                Me._dyk_programlariTableAdapter = value
            End Set
        End Property
        
        Public Property dyk_programlari_detayTableAdapter() As dyk_programlari_detayTableAdapter
            Get
                Return Me._dyk_programlari_detayTableAdapter
            End Get
            Set
                Me._dyk_programlari_detayTableAdapter = value
            End Set
        End Property
        
        Public Property acik_lise_programiTableAdapter() As acik_lise_programiTableAdapter
            Get
                Return Me._acik_lise_programiTableAdapter
            End Get
            Set
                Me._acik_lise_programiTableAdapter = value
            End Set
        End Property
        
        Public Property acik_lise_programi_detayTableAdapter() As acik_lise_programi_detayTableAdapter
            Get
                Return Me._acik_lise_programi_detayTableAdapter
            End Get
            Set
                Me._acik_lise_programi_detayTableAdapter = value
            End Set
        End Property
        
        Public Property egzersiz_programiTableAdapter() As egzersiz_programiTableAdapter
            Get
                Return Me._egzersiz_programiTableAdapter
            End Get
            Set
                Me._egzersiz_programiTableAdapter = value
            End Set
        End Property
        
        Public Property egzersiz_programi_detayTableAdapter() As egzersiz_programi_detayTableAdapter
            Get
                Return Me._egzersiz_programi_detayTableAdapter
            End Get
            Set
                Me._egzersiz_programi_detayTableAdapter = value
            End Set
        End Property
        
        Public Property devamsizlikTableAdapter() As devamsizlikTableAdapter
            Get
                Return Me._devamsizlikTableAdapter
            End Get
            Set
                Me._devamsizlikTableAdapter = value
            End Set
        End Property
        
        Public Property devamsizlik_detayTableAdapter() As devamsizlik_detayTableAdapter
            Get
                Return Me._devamsizlik_detayTableAdapter
            End Get
            Set
                Me._devamsizlik_detayTableAdapter = value
            End Set
        End Property
        
        ''' <summary>
        ''' The yedek adapters take part in UpdateAll in the same way once set.
        ''' </summary>
        Public Property yedek_bilgiTableAdapter() As yedek_bilgiTableAdapter
            Get
                Return Me._yedek_bilgiTableAdapter
            End Get
            Set
                Me._yedek_bilgiTableAdapter = value
            End Set
        End Property
        
        Public Property yedek_dagilimTableAdapter() As yedek_dagilimTableAdapter
            Get
                Return Me._yedek_dagilimTableAdapter
            End Get
            Set
                Me._yedek_dagilimTableAdapter = value
            End Set
        End Property
        
        Public Property yedek_rehberlik_kulupTableAdapter() As yedek_rehberlik_kulupTableAdapter
            Get
                Return Me._yedek_rehberlik_kulupTableAdapter
            End Get
            Set
                Me._yedek_rehberlik_kulupTableAdapter = value
            End Set
        End Property
        
        Public Property Yedek_Sabit_HucrelerTableAdapter() As Yedek_Sabit_HucrelerTableAdapter
            Get
                Return Me._Yedek_Sabit_HucrelerTableAdapter
            End Get
            Set
                Me._Yedek_Sabit_HucrelerTableAdapter = value
            End Set
        End Property
        
        Public Property yedek2_ana_tabloTableAdapter() As yedek2_ana_tabloTableAdapter
            Get
                Return Me._yedek2_ana_tabloTableAdapter
            End Get
            Set
                Me._yedek2_ana_tabloTableAdapter = value
            End Set
        End Property
        
        Public Property yedek2_bilgiTableAdapter() As yedek2_bilgiTableAdapter
            Get
                Return Me._yedek2_bilgiTableAdapter
            End Get
            Set
                Me._yedek2_bilgiTableAdapter = value
            End Set
        End Property
        
        Public Property yedek2_dgv6TableAdapter() As yedek2_dgv6TableAdapter
            Get
                Return Me._yedek2_dgv6TableAdapter
            End Get
            Set
                Me._yedek2_dgv6TableAdapter = value
            End Set
        End Property
        
        Public Property yedek2_dgv7TableAdapter() As yedek2_dgv7TableAdapter
            Get
                Return Me._yedek2_dgv7TableAdapter
            End Get
            Set
                Me._yedek2_dgv7TableAdapter = value
            End Set
        End Property
        
        Public Property yedek2_tatilTableAdapter() As yedek2_tatilTableAdapter
            Get
                Return Me._yedek2_tatilTableAdapter
            End Get
            Set
                Me._yedek2_tatilTableAdapter = value
            End Set
        End Property
        
        Public Property yedek2_isleme_kapali_satirlarTableAdapter() As yedek2_isleme_kapali_satirlarTableAdapter
            Get
                Return Me._yedek2_isleme_kapali_satirlarTableAdapter
            End Get
            Set
                Me._yedek2_isleme_kapali_satirlarTableAdapter = value
            End Set
        End Property
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                ' An assigned connection wins over the adapters' ones.
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                ' Called without a dataset, so only the keys matter. The loop returns on its first
                ' pass with the Connection of whichever set adapter the dictionary yields first,
                ' building it if needed, and falls through to Nothing when no adapter is set.
                For Each adapter As OrtakTableAdapter In Me.Adapterler.Keys
                    Return adapter.Connection
                Next
                Return Nothing
            End Get
            Set
                ' Assigning here does not hand the connection to the adapters.
                Me._connection = value
            End Set
        End Property
        
        'The set adapters, each with its table of the dataset.
        Private Function Adapterler(Optional ByVal dataSet As verilerDataSet = Nothing) As Global.System.Collections.Generic.Dictionary(Of OrtakTableAdapter, Global.System.Data.DataTable)
            ' Keyed by adapter instance, so assigning one instance to two properties makes the
            ' second Add throw.
            Dim liste As Global.System.Collections.Generic.Dictionary(Of OrtakTableAdapter, Global.System.Data.DataTable) = New Global.System.Collections.Generic.Dictionary(Of OrtakTableAdapter, Global.System.Data.DataTable)
            ' With no dataset every value is Nothing; Connection reads only the keys.
            If (Not (Me._kurumTableAdapter) Is Nothing) Then liste.Add(Me._kurumTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.kurum))
            If (Not (Me._kurulum_bilgiTableAdapter) Is Nothing) Then liste.Add(Me._kurulum_bilgiTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.kurulum_bilgi))
            If (Not (Me._ogretmenlerTableAdapter) Is Nothing) Then liste.Add(Me._ogretmenlerTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.ogretmenler))
            If (Not (Me._ek_ders_bilgileriTableAdapter) Is Nothing) Then liste.Add(Me._ek_ders_bilgileriTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.ek_ders_bilgileri))
            If (Not (Me._Planlama_KalemleriTableAdapter) Is Nothing) Then liste.Add(Me._Planlama_KalemleriTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.Planlama_Kalemleri))
            If (Not (Me._ders_programlariTableAdapter) Is Nothing) Then liste.Add(Me._ders_programlariTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.ders_programlari))
            If (Not (Me._ders_programlari_detayTableAdapter) Is Nothing) Then liste.Add(Me._ders_programlari_detayTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.ders_programlari_detay))
            If (Not (Me._dyk_programlariTableAdapter) Is Nothing) Then liste.Add(Me._dyk_programlariTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.dyk_programlari))
            If (Not (Me._dyk_programlari_detayTableAdapter) Is Nothing) Then liste.Add(Me._dyk_programlari_detayTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.dyk_programlari_detay))
            If (Not (Me._acik_lise_programiTableAdapter) Is Nothing) Then liste.Add(Me._acik_lise_programiTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.acik_lise_programi))
            If (Not (Me._acik_lise_programi_detayTableAdapter) Is Nothing) Then liste.Add(Me._acik_lise_programi_detayTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.acik_lise_programi_detay))
            If (Not (Me._egzersiz_programiTableAdapter) Is Nothing) Then liste.Add(Me._egzersiz_programiTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.egzersiz_programi))
            If (Not (Me._egzersiz_programi_detayTableAdapter) Is Nothing) Then liste.Add(Me._egzersiz_programi_detayTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.egzersiz_programi_detay))
            If (Not (Me._devamsizlikTableAdapter) Is Nothing) Then liste.Add(Me._devamsizlikTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.devamsizlik))
            If (Not (Me._devamsizlik_detayTableAdapter) Is Nothing) Then liste.Add(Me._devamsizlik_detayTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.devamsizlik_detay))
            If (Not (Me._yedek_bilgiTableAdapter) Is Nothing) Then liste.Add(Me._yedek_bilgiTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.yedek_bilgi))
            If (Not (Me._yedek_dagilimTableAdapter) Is Nothing) Then liste.Add(Me._yedek_dagilimTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.yedek_dagilim))
            If (Not (Me._yedek_rehberlik_kulupTableAdapter) Is Nothing) Then liste.Add(Me._yedek_rehberlik_kulupTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.yedek_rehberlik_kulup))
            If (Not (Me._Yedek_Sabit_HucrelerTableAdapter) Is Nothing) Then liste.Add(Me._Yedek_Sabit_HucrelerTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.Yedek_Sabit_Hucreler))
            If (Not (Me._yedek2_ana_tabloTableAdapter) Is Nothing) Then liste.Add(Me._yedek2_ana_tabloTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.yedek2_ana_tablo))
            If (Not (Me._yedek2_bilgiTableAdapter) Is Nothing) Then liste.Add(Me._yedek2_bilgiTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.yedek2_bilgi))
            If (Not (Me._yedek2_dgv6TableAdapter) Is Nothing) Then liste.Add(Me._yedek2_dgv6TableAdapter, If(dataSet Is Nothing, Nothing, dataSet.yedek2_dgv6))
            If (Not (Me._yedek2_dgv7TableAdapter) Is Nothing) Then liste.Add(Me._yedek2_dgv7TableAdapter, If(dataSet Is Nothing, Nothing, dataSet.yedek2_dgv7))
            If (Not (Me._yedek2_tatilTableAdapter) Is Nothing) Then liste.Add(Me._yedek2_tatilTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.yedek2_tatil))
            If (Not (Me._yedek2_isleme_kapali_satirlarTableAdapter) Is Nothing) Then liste.Add(Me._yedek2_isleme_kapali_satirlarTableAdapter, If(dataSet Is Nothing, Nothing, dataSet.yedek2_isleme_kapali_satirlar))
            Return liste
        End Function
        
        'Writes the changed rows of every table that has an adapter set.
        Public Overridable Function UpdateAll(ByVal dataSet As verilerDataSet) As Integer
            ' Adds up the counts each adapter's Update returns. Each table is written and accepted
            ' on its own, so an exception in one table leaves the tables before it written and
            ' accepted.
            Dim result As Integer = 0
            For Each adapter As Global.System.Collections.Generic.KeyValuePair(Of OrtakTableAdapter, Global.System.Data.DataTable) In Me.Adapterler(dataSet)
                ' dataSet must not be Nothing when any adapter is set, since Update reads the
                ' columns of the table it is given. A table with no changed rows adds 0.
                result = (result + adapter.Key.Update(adapter.Value))
            Next
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
