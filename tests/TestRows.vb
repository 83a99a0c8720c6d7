' Rows that the tests write straight to the SQL Server stand-in, through plain parameterised
' commands on SqlServerFixture.ConnectionString.

Friend Module TestRows

    ''' <summary>
    ''' Inserts one row into table: namesAndValues holds column names and their values in turn.
    ''' </summary>
    Friend Sub Insert(ByVal table As String, ByVal ParamArray namesAndValues() As Object)
        Dim connection As New SqlConnection(SqlServerFixture.ConnectionString)
        Dim command As SqlCommand = connection.CreateCommand
        Dim names As New List(Of String)
        For i As Integer = 0 To namesAndValues.Length - 1 Step 2
            names.Add(CStr(namesAndValues(i)))
            command.Parameters.AddWithValue("@" & CStr(namesAndValues(i)), namesAndValues(i + 1))
        Next
        command.CommandText = "INSERT INTO " & table & " (" & String.Join(", ", names) & ") VALUES (@" & String.Join(", @", names) & ")"
        Try
            connection.Open()
            command.ExecuteNonQuery()
        Finally
            connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The first value that sql returns, with @Id bound to id.
    ''' </summary>
    Friend Function Scalar(ByVal sql As String, ByVal id As Guid) As Object
        Dim connection As New SqlConnection(SqlServerFixture.ConnectionString)
        Dim command As New SqlCommand(sql, connection)
        command.Parameters.AddWithValue("@Id", id)
        Try
            connection.Open()
            Return command.ExecuteScalar()
        Finally
            connection.Close()
        End Try
    End Function

End Module
