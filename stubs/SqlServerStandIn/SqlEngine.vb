' Stand-in for SQL Server: this part keeps the schema script's tables in SQLite and its stored
' procedures by name, and runs a procedure's statements (or a parameterized text) in SQLite with
' the call's values bound as parameters. Every result comes from SQLite.

''' <summary>The rows of one SELECT, or the row count of one INSERT, UPDATE or DELETE.</summary>
Public Class StatementResult
    Public Columns As List(Of TdsType)
    Public Names As List(Of String)
    Public Rows As New List(Of Object())
    Public RecordsAffected As Integer
End Class

''' <summary>An error to hand back to the client as a SQL Server error.</summary>
Public Class StandInException
    Inherits Exception
    Public ReadOnly Number As Integer

    Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Public Class SqlEngine
    Private ReadOnly _connectionString As String
    Private ReadOnly _keepAlive As SqliteConnection
    Private ReadOnly _procedures As New Dictionary(Of String, List(Of String))(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly _lock As New Object
    ' Each table column's full declared type, such as decimal(18,4), keyed "table.column".
    Private ReadOnly _columnTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

    ''' <summary>Creates the script's tables in a new in-memory SQLite database and keeps its procedures.</summary>
    Sub New(schemaPath As String)
        _connectionString = "Data Source=standin-" & Guid.NewGuid().ToString("N") & ";Mode=Memory;Cache=Shared"
        _keepAlive = OpenConnection()
        For Each batch In Regex.Split(IO.File.ReadAllText(schemaPath), "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            Dim text As String = StripComments(batch).Trim()
            If text = "" Then Continue For
            Dim proc As Match = Regex.Match(text, "^CREATE\s+PROC(?:EDURE)?\s+(\w+)(.*?)\bAS\b(.*)$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
            If proc.Success Then
                Dim body As String = Regex.Replace(proc.Groups(3).Value.Trim(), "^BEGIN\b(.*)\bEND$", "$1", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                _procedures(proc.Groups(1).Value) = SplitStatements(body)
            Else
                Using cmd As New SqliteCommand(text, _keepAlive)
                    cmd.ExecuteNonQuery()
                End Using
            End If
        Next
        Using cmd As New SqliteCommand("SELECT m.name, p.name, p.type FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type = 'table'", _keepAlive)
            Using reader As SqliteDataReader = cmd.ExecuteReader()
                While reader.Read()
                    _columnTypes(reader.GetString(0) & "." & reader.GetString(1)) = reader.GetString(2)
                End While
            End Using
        End Using
    End Sub

    ''' <summary>Each session keeps its own connection to the shared database.</summary>
    Public Function OpenConnection() As SqliteConnection
        Dim conn As New SqliteConnection(_connectionString)
        conn.Open()
        Return conn
    End Function

    ''' <summary>Runs a stored procedure; output parameters are updated in values.</summary>
    Public Function RunProcedure(conn As SqliteConnection, name As String, values As Dictionary(Of String, Object)) As List(Of StatementResult)
        Dim statements As List(Of String) = Nothing
        If Not _procedures.TryGetValue(name, statements) Then
            Throw New StandInException(2812, "Could not find stored procedure '" & name & "'.")
        End If
        Return Run(conn, statements, values)
    End Function

    ''' <summary>Runs the statements of a text command (a batch or sp_executesql).</summary>
    Public Function RunText(conn As SqliteConnection, text As String, values As Dictionary(Of String, Object)) As List(Of StatementResult)
        Return Run(conn, SplitStatements(StripComments(text)), values)
    End Function

    Private Function Run(conn As SqliteConnection, statements As List(Of String), values As Dictionary(Of String, Object)) As List(Of StatementResult)
        Dim results As New List(Of StatementResult)
        SyncLock _lock
            For Each statement In statements
                If Regex.IsMatch(statement, "^SET\s", RegexOptions.IgnoreCase) Then Continue For
                ' SELECT @Out = expr FROM ... fills a variable from the last row, as T-SQL does.
                Dim assign As Match = Regex.Match(statement, "^SELECT\s+(@\w+)\s*=\s*(.*)$", RegexOptions.Singleline Or RegexOptions.IgnoreCase)
                Using cmd As SqliteCommand = Prepare(conn, If(assign.Success, "SELECT " & assign.Groups(2).Value, statement), values)
                    Using reader As SqliteDataReader = cmd.ExecuteReader()
                        If assign.Success Then
                            While reader.Read()
                                values(assign.Groups(1).Value) = reader.GetValue(0)
                            End While
                        Else
                            results.Add(ReadResult(reader))
                        End If
                    End Using
                End Using
            Next
        End SyncLock
        Return results
    End Function

    Private Shared Function Prepare(conn As SqliteConnection, sql As String, values As Dictionary(Of String, Object)) As SqliteCommand
        Dim cmd As New SqliteCommand(sql, conn)
        For Each name In Regex.Matches(sql, "@\w+").Select(Function(m) m.Value).Distinct(StringComparer.OrdinalIgnoreCase)
            Dim value As Object = Nothing
            values.TryGetValue(name, value)
            If TypeOf value Is Date Then value = CDate(value).ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture)
            cmd.Parameters.AddWithValue(name, If(value, DBNull.Value))
        Next
        Return cmd
    End Function

    Private Function ReadResult(reader As SqliteDataReader) As StatementResult
        Dim result As New StatementResult With {.RecordsAffected = reader.RecordsAffected}
        If reader.FieldCount = 0 Then Return result
        ' Microsoft.Data.Sqlite gives a declared type without its "(18,4)", so a table column's type
        ' comes from the schema; an expression's is read while a row is current.
        Dim origins As String() = reader.GetSchemaTable().Rows.Cast(Of DataRow)().Select(Function(c) c("BaseTableName").ToString() & "." & c("BaseColumnName").ToString()).ToArray()
        Dim declared(reader.FieldCount - 1) As String
        While reader.Read()
            If result.Rows.Count = 0 Then declared = Enumerable.Range(0, reader.FieldCount).Select(Function(i) DeclaredType(reader, i, origins(i))).ToArray()
            Dim row(reader.FieldCount - 1) As Object
            reader.GetValues(row)
            result.Rows.Add(row)
        End While
        result.Names = New List(Of String)
        result.Columns = New List(Of TdsType)
        For i = 0 To reader.FieldCount - 1
            Dim ordinal As Integer = i
            result.Names.Add(reader.GetName(i))
            Dim values = result.Rows.Select(Function(r) r(ordinal)).Where(Function(v) v IsNot DBNull.Value).ToList()
            result.Columns.Add(TdsType.ForColumn(If(declared(i), ""), values))
        Next
        Return result
    End Function

    Private Function DeclaredType(reader As SqliteDataReader, ordinal As Integer, origin As String) As String
        Dim full As String = Nothing
        If _columnTypes.TryGetValue(origin, full) Then Return full
        Try
            Return reader.GetDataTypeName(ordinal)
        Catch ex As InvalidOperationException
            Return ""
        End Try
    End Function

    Private Shared Function StripComments(text As String) As String
        Return Regex.Replace(text, "^\s*--.*$", "", RegexOptions.Multiline)
    End Function

    ''' <summary>Splits on semicolons outside quoted strings.</summary>
    Private Shared Function SplitStatements(text As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder
        Dim quoted As Boolean = False
        For Each c As Char In text
            If c = "'"c Then quoted = Not quoted
            If c = ";"c AndAlso Not quoted Then
                statements.Add(current.ToString().Trim())
                current.Clear()
            Else
                current.Append(c)
            End If
        Next
        statements.Add(current.ToString().Trim())
        Return statements.Where(Function(s) s <> "").ToList()
    End Function

End Class
