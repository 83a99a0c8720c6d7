' A stand-in for SQL Server, for this project's tests and example (not a product).
' Runs the rewritten SQL and the procedure files on one in-memory SQLite database, one request
' at a time, and types the result columns as SQL Server would.

''' <summary>
''' What one statement gave: a result set (Columns and Rows) or none, its command and row count
''' (-1 for none).
''' </summary>
Public Class StatementResult
    Public Columns As List(Of TdsType)
    Public Rows As New List(Of Object())
    Public Command As Integer
    Public Count As Long = -1
End Class

''' <summary>
''' What a batch or procedure gave: its statements' results, the error that stopped it, the
''' values of output parameters.
''' </summary>
Public Class RunOutcome
    Public Results As New List(Of StatementResult)
    Public ErrorMessage As String
    Public Outputs As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
End Class

Public Class RpcParameter
    Public Name As String
    Public IsOutput As Boolean
    Public Type As TdsType
    Public Value As Object
End Class

Public Class SqlRunner
    Implements IDisposable

    Private ReadOnly connection As SqliteConnection
    Private ReadOnly folder As String
    Private ReadOnly tableColumns As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

    ''' <summary>
    ''' Opens the database and builds it from schema.sql in folder.
    ''' </summary>
    Public Sub New(ByVal folder As String)
        Me.folder = folder
        connection = New SqliteConnection("Data Source=:memory:")
        connection.Open()
        SqlFunctions.Register(connection)
        Dim schema As String = Path.Combine(folder, "schema.sql")
        If File.Exists(schema) Then
            Dim outcome As RunOutcome = RunBatch(File.ReadAllText(schema), New List(Of RpcParameter))
            If outcome.ErrorMessage IsNot Nothing Then Throw New InvalidOperationException("schema.sql: " & outcome.ErrorMessage)
        End If
        Dim tables As New List(Of String)
        Using command As SqliteCommand = connection.CreateCommand()
            command.CommandText = "SELECT name FROM sqlite_master WHERE type = 'table' ORDER BY rowid"
            Using reader As SqliteDataReader = command.ExecuteReader()
                While reader.Read()
                    tables.Add(reader.GetString(0))
                End While
            End Using
        End Using
        For Each table As String In tables
            Dim columns As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Using command As SqliteCommand = connection.CreateCommand()
                command.CommandText = "SELECT name, type FROM pragma_table_info(@table)"
                command.Parameters.AddWithValue("@table", table)
                Using reader As SqliteDataReader = command.ExecuteReader()
                    While reader.Read()
                        columns(reader.GetString(0)) = reader.GetString(1)
                    End While
                End Using
            End Using
            tableColumns(table) = columns
        Next
    End Sub

    Public Function RunBatch(ByVal sql As String, ByVal parameters As List(Of RpcParameter)) As RunOutcome
        Dim outcome As New RunOutcome
        Dim values As Dictionary(Of String, Object) = ValuesOf(parameters)
        SyncLock connection
            Try
                For Each statement As String In SqlRewriter.Statements(sql)
                    outcome.Results.Add(Execute(statement, values))
                Next
            Catch ex As Exception
                outcome.ErrorMessage = ex.Message
            End Try
        End SyncLock
        Return outcome
    End Function

    ''' <summary>
    ''' Runs Procedures/name.sql statement by statement. A SELECT whose columns are all named
    ''' like parameters (@Name) sets those output parameters from its first row, and later
    ''' statements see the new values; every other SELECT is a result set.
    ''' </summary>
    Public Function RunProcedure(ByVal name As String, ByVal parameters As List(Of RpcParameter)) As RunOutcome
        Dim outcome As New RunOutcome
        Dim bare As String = name.Replace("[", "").Replace("]", "")
        bare = bare.Substring(bare.LastIndexOf("."c) + 1)
        Dim folderPath As String = Path.Combine(folder, "Procedures")
        Dim file As String = Nothing
        If Directory.Exists(folderPath) Then
            file = Directory.GetFiles(folderPath, "*.sql").FirstOrDefault(Function(f) String.Equals(Path.GetFileNameWithoutExtension(f), bare, StringComparison.OrdinalIgnoreCase))
        End If
        If file Is Nothing Then
            outcome.ErrorMessage = "Could not find stored procedure '" & name & "'."
            Return outcome
        End If
        Dim values As Dictionary(Of String, Object) = ValuesOf(parameters)
        SyncLock connection
            Try
                For Each statement As String In SqlRewriter.Statements(IO.File.ReadAllText(file))
                    Dim result As StatementResult = Execute(statement, values)
                    If result.Columns IsNot Nothing AndAlso result.Columns.All(Function(c) c.Name.StartsWith("@")) Then
                        For i As Integer = 0 To result.Columns.Count - 1
                            Dim value As Object = If(result.Rows.Count > 0, result.Rows(0)(i), DBNull.Value)
                            outcome.Outputs(result.Columns(i).Name) = value
                            values(result.Columns(i).Name) = value
                        Next
                    Else
                        outcome.Results.Add(result)
                    End If
                Next
            Catch ex As Exception
                outcome.ErrorMessage = ex.Message
            End Try
        End SyncLock
        Return outcome
    End Function

    Private Shared Function ValuesOf(ByVal parameters As List(Of RpcParameter)) As Dictionary(Of String, Object)
        Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each p As RpcParameter In parameters
            If p.Name.Length > 0 Then values(If(p.Name.StartsWith("@"), p.Name, "@" & p.Name)) = If(p.Value, DBNull.Value)
        Next
        Return values
    End Function

    Private Function Execute(ByVal statement As String, ByVal values As Dictionary(Of String, Object)) As StatementResult
        Dim result As New StatementResult With {.Command = SqlRewriter.CommandOf(statement)}
        Using command As SqliteCommand = connection.CreateCommand()
            command.CommandText = statement
            For Each name As String In SqlRewriter.ParameterNames(statement)
                Dim value As Object = Nothing
                If Not values.TryGetValue(name, value) Then value = DBNull.Value
                command.Parameters.AddWithValue(name, value)
            Next
            Using reader As SqliteDataReader = command.ExecuteReader()
                If reader.FieldCount = 0 Then
                    If result.Command <> 0 Then result.Count = reader.RecordsAffected
                    Return result
                End If
                Dim declared As New List(Of String)
                For i As Integer = 0 To reader.FieldCount - 1
                    declared.Add(reader.GetDataTypeName(i))
                Next
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    reader.GetValues(row)
                    result.Rows.Add(row)
                End While
                result.Columns = New List(Of TdsType)
                Dim tables As List(Of String) = SqlRewriter.TableNames(statement)
                For i As Integer = 0 To reader.FieldCount - 1
                    Dim index As Integer = i
                    Dim column As TdsType = ColumnType(reader.GetName(i), declared(i), tables, result.Rows.Select(Function(r) r(index)).ToList())
                    column.Name = reader.GetName(i)
                    result.Columns.Add(column)
                Next
                result.Count = result.Rows.Count
                If result.Command = 0 Then result.Command = &HC1
            End Using
        End Using
        Return result
    End Function

    ''' <summary>
    ''' The declared type of the table column (SQLite's names INTEGER, REAL, TEXT and BLOB mean
    ''' none was declared); else the type of a schema column of that name, first in the
    ''' statement's tables; else the type the values show.
    ''' </summary>
    Private Function ColumnType(ByVal name As String, ByVal declared As String, ByVal tables As List(Of String), ByVal values As List(Of Object)) As TdsType
        Dim computed As Boolean = {"INTEGER", "REAL", "TEXT", "BLOB", ""}.Contains(If(declared, "").ToUpperInvariant())
        If name.StartsWith("COUNT(", StringComparison.OrdinalIgnoreCase) Then Return TdsType.FromSqlName("int")
        Dim found As String = Nothing
        For Each table As String In tables.Concat(tableColumns.Keys)
            Dim columns As Dictionary(Of String, String) = Nothing
            If tableColumns.TryGetValue(table, columns) AndAlso columns.TryGetValue(name.TrimStart("@"c), found) Then Exit For
            found = Nothing
        Next
        If Not computed Then
            If found IsNot Nothing AndAlso Regex.Match(found, "^\w+").Value.Equals(declared, StringComparison.OrdinalIgnoreCase) Then Return TdsType.FromSqlName(found)
            Return TdsType.FromSqlName(declared)
        End If
        If found IsNot Nothing Then Return TdsType.FromSqlName(found)
        Dim present As List(Of Object) = values.Where(Function(v) v IsNot Nothing AndAlso Not TypeOf v Is DBNull).ToList()
        If present.Count = 0 Then Return TdsType.FromSqlName("nvarchar(max)")
        If present.All(Function(v) TypeOf v Is Long) Then
            Return TdsType.FromSqlName(If(present.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), "int", "bigint"))
        End If
        If present.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then Return TdsType.FromSqlName("float")
        If present.All(Function(v) TypeOf v Is Byte()) Then Return TdsType.FromSqlName("varbinary(max)")
        Dim texts As List(Of String) = present.Select(Function(v) TdsType.AsText(v)).ToList()
        If texts.All(Function(t) Regex.IsMatch(t, "^[0-9A-Fa-f]{8}-([0-9A-Fa-f]{4}-){3}[0-9A-Fa-f]{12}$")) Then Return TdsType.FromSqlName("uniqueidentifier")
        If texts.All(Function(t) Regex.IsMatch(t, "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d(\.\d+)?$")) Then Return TdsType.FromSqlName("datetime")
        If texts.All(Function(t) Regex.IsMatch(t, "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d(\.\d+)?[+-]\d\d:\d\d$")) Then Return TdsType.FromSqlName("datetimeoffset")
        Return TdsType.FromSqlName("nvarchar(max)")
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        SyncLock connection
            connection.Dispose()
        End SyncLock
    End Sub

End Class
