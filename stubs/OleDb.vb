' Stand-in for System.Data.OleDb (the Jet OLE DB provider; Mono's throws "not implemented"): the
' members the program calls, handing the work to SQLite through Mono.Data.Sqlite. The database
' file is the connection string's data source; provider and Jet options are ignored. OLE DB
' semantics kept: parameters bind by position (? and @name alike, names ignored). The Jet DDL the
' program sends is translated: COUNTER, MEMO, and ALTER TABLE t ADD COLUMN a ..., b ... .
Imports System.Data.Common
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        Binary = 128
    End Enum

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    Public Class OleDbException
        Inherits DbException
        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Inherits List(Of OleDbParameter)
        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            Add(p)
            Return p
        End Function
        Public Overloads Function Add(parameterName As String, dbType As OleDbType) As OleDbParameter
            ' The OleDbType argument is dropped and the new parameter's Value starts as Nothing,
            ' whereas the real collection records the given type on the parameter it adds.
            Return AddWithValue(parameterName, Nothing)
        End Function
    End Class

    Public Class OleDbConnection
        Implements IDisposable
        ''' <summary>
        ''' After the parameterless constructor this stays Nothing until ConnectionString is set, so
        ''' calling Close or Dispose before then throws NullReferenceException; the real
        ''' OleDbConnection lets both calls pass on a connection that was never given a connection
        ''' string.
        ''' </summary>
        Friend Sq As SqliteConnection
        Private cs, file As String
        Public Sub New()
        End Sub
        Public Sub New(connectionString As String)
            Me.ConnectionString = connectionString
        End Sub
        Public Property ConnectionString As String
            Get
                Return cs
            End Get
            Set(value As String)
                cs = value
                ' A quoted data source value keeps its quotes here, and they become part of the
                ' file name; the real connection string parser strips surrounding quotes from a
                ' value.
                file = Regex.Match(value, "data source\s*=\s*([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value.Trim()
                Sq = New SqliteConnection("Data Source=" & file)
            End Set
        End Property
        Public Sub Open()
            ' Jet fails on a missing file, where SQLite would create an empty one.
            If Not IO.File.Exists(file) Then Throw New OleDbException("Could not find file '" & file & "'.", Nothing)
            Sq.Open()
        End Sub
        Public Sub Close()
            Sq.Close()
        End Sub
        Public Sub Dispose() Implements IDisposable.Dispose
            Sq.Dispose()
        End Sub
        ' Tables only; restrictions are {catalog, schema, table name, table type}.
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            ' The schema Guid is never checked, and restrictions 0 and 1 are ignored. Jet's Tables
            ' rowset has more columns than these four and also lists views and system tables, but
            ' the sqlite_master query returns only user tables.
            Dim t As New DataTable("Tables")
            For Each c In {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"}
                t.Columns.Add(c)
            Next
            Dim r = If(restrictions, New Object() {})
            Dim name = If(r.Length > 2, r(2), Nothing), type = If(r.Length > 3, r(3), Nothing)
            Using c As New SqliteCommand("SELECT name FROM sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite%'", Sq), rd = c.ExecuteReader()
                While rd.Read()
                    If (name Is Nothing OrElse String.Equals(rd.GetString(0), name.ToString(), StringComparison.OrdinalIgnoreCase)) AndAlso
                       (type Is Nothing OrElse type.ToString() = "TABLE") Then t.Rows.Add(Nothing, Nothing, rd.GetString(0), "TABLE")
                End While
            End Using
            Return t
        End Function
    End Class

    Public Class OleDbCommand
        Implements IDisposable
        Public Property Connection As OleDbConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New OleDbParameterCollection

        ' Every ? or @name outside quotes takes the next parameter in order.
        Friend Function Make(sql As String) As SqliteCommand
            Dim c As New SqliteCommand(Connection.Sq)
            Dim i = 0
            c.CommandText = Regex.Replace(sql, "'[^']*'|""[^""]*""|\[[^\]]*\]|\?|@\w+",
                Function(m As Match) As String
                    If "'""[".Contains(m.Value(0)) Then Return m.Value
                    If i >= Parameters.Count Then Throw New OleDbException("No value given for one or more required parameters.", Nothing)
                    ' A parameter whose Value is Nothing is sent as SQL NULL. The real OleDb
                    ' provider rejects such a parameter with a "no default value" error and needs
                    ' DBNull.Value instead.
                    c.Parameters.AddWithValue("@p" & i, If(Parameters(i).Value, DBNull.Value))
                    i += 1
                    Return "@p" & (i - 1)
                End Function)
            Return c
        End Function

        Public Function ExecuteNonQuery() As Integer
            Dim sql = CommandText, n = 0
            If Regex.IsMatch(sql, "^\s*(CREATE|ALTER)\s+TABLE\b", RegexOptions.IgnoreCase) Then
                sql = Regex.Replace(sql, "\bCOUNTER\b", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
                sql = Regex.Replace(sql, "\bMEMO\b", "TEXT", RegexOptions.IgnoreCase)
            End If
            Dim parts = {sql}
            Dim m = Regex.Match(sql, "^\s*ALTER\s+TABLE\s+(\S+)\s+ADD\s+(?:COLUMN\s+)?(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then parts = Array.ConvertAll(Regex.Split(m.Groups(2).Value, ",(?![^(]*\))"), Function(col) "ALTER TABLE " & m.Groups(1).Value & " ADD COLUMN " & col.Trim())
            Try
                ' One transaction, so a multi-column ALTER stays all-or-nothing as in Jet.
                Using tr = Connection.Sq.BeginTransaction()
                    For Each p In parts
                        Using c = Make(p)
                            n += c.ExecuteNonQuery()
                        End Using
                    Next
                    tr.Commit()
                End Using
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
            Return n
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Try
                Return New OleDbDataReader(Make(CommandText).ExecuteReader())
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand With {.CommandText = selectCommandText, .Connection = selectConnection}
        End Sub
        ' Opens a closed connection itself and closes it again; creates or appends the table.
        Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
            Try
                Return New SqliteDataAdapter(SelectCommand.Make(SelectCommand.CommandText)).Fill(dataSet, srcTable)
            Catch ex As SqliteException
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function
    End Class

    ' The SQLite reader passed through, under the OLE DB type name.
    Public Class OleDbDataReader
        Inherits DbDataReader
        Private ReadOnly r As DbDataReader
        Friend Sub New(reader As DbDataReader)
            r = reader
        End Sub
        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return r.Depth
            End Get
        End Property
        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return r.FieldCount
            End Get
        End Property
        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return r.HasRows
            End Get
        End Property
        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return r.IsClosed
            End Get
        End Property
        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return r.RecordsAffected
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return r(ordinal)
            End Get
        End Property
        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return r(name)
            End Get
        End Property
        Public Overrides Sub Close()
            r.Close()
        End Sub
        Public Overrides Function Read() As Boolean
            Return r.Read()
        End Function
        Public Overrides Function NextResult() As Boolean
            Return r.NextResult()
        End Function
        Public Overrides Function GetSchemaTable() As DataTable
            Return r.GetSchemaTable()
        End Function
        Public Overrides Function GetEnumerator() As IEnumerator
            Return r.GetEnumerator()
        End Function
        Public Overrides Function GetName(i As Integer) As String
            Return r.GetName(i)
        End Function
        Public Overrides Function GetOrdinal(name As String) As Integer
            Return r.GetOrdinal(name)
        End Function
        Public Overrides Function GetDataTypeName(i As Integer) As String
            Return r.GetDataTypeName(i)
        End Function
        Public Overrides Function GetFieldType(i As Integer) As Type
            Return r.GetFieldType(i)
        End Function
        Public Overrides Function GetValue(i As Integer) As Object
            Return r.GetValue(i)
        End Function
        Public Overrides Function GetValues(values As Object()) As Integer
            Return r.GetValues(values)
        End Function
        Public Overrides Function IsDBNull(i As Integer) As Boolean
            Return r.IsDBNull(i)
        End Function
        Public Overrides Function GetBoolean(i As Integer) As Boolean
            Return r.GetBoolean(i)
        End Function
        Public Overrides Function GetByte(i As Integer) As Byte
            Return r.GetByte(i)
        End Function
        Public Overrides Function GetBytes(i As Integer, o As Long, b As Byte(), bo As Integer, n As Integer) As Long
            Return r.GetBytes(i, o, b, bo, n)
        End Function
        Public Overrides Function GetChar(i As Integer) As Char
            Return r.GetChar(i)
        End Function
        Public Overrides Function GetChars(i As Integer, o As Long, b As Char(), bo As Integer, n As Integer) As Long
            Return r.GetChars(i, o, b, bo, n)
        End Function
        Public Overrides Function GetDateTime(i As Integer) As Date
            Return r.GetDateTime(i)
        End Function
        Public Overrides Function GetDecimal(i As Integer) As Decimal
            Return r.GetDecimal(i)
        End Function
        Public Overrides Function GetDouble(i As Integer) As Double
            Return r.GetDouble(i)
        End Function
        Public Overrides Function GetFloat(i As Integer) As Single
            Return r.GetFloat(i)
        End Function
        Public Overrides Function GetGuid(i As Integer) As Guid
            Return r.GetGuid(i)
        End Function
        Public Overrides Function GetInt16(i As Integer) As Short
            Return r.GetInt16(i)
        End Function
        Public Overrides Function GetInt32(i As Integer) As Integer
            Return r.GetInt32(i)
        End Function
        Public Overrides Function GetInt64(i As Integer) As Long
            Return r.GetInt64(i)
        End Function
        Public Overrides Function GetString(i As Integer) As String
            Return r.GetString(i)
        End Function
    End Class

End Namespace
