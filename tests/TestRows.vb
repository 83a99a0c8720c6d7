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
    ''' Runs one statement with its values as @p0, @p1, ... and returns the first column of the
    ''' first row, if any.
    ''' </summary>
    Friend Function Sql(ByVal text As String, ByVal ParamArray values() As Object) As Object
        Using connection As New SqlConnection(SqlServerFixture.ConnectionString)
            Using command As SqlCommand = connection.CreateCommand
                command.CommandText = text
                For i As Integer = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
                Next
                connection.Open()
                Return command.ExecuteScalar
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Adds a row to table with the given values (column names and values in turn); every other
    ''' column that takes no DBNull gets a plain value of its type, ID a fresh Guid.
    ''' </summary>
    Friend Function AddRow(ByVal table As DataTable, ByVal ParamArray namesAndValues() As Object) As DataRow
        Dim row As DataRow = table.NewRow()
        For Each column As DataColumn In table.Columns
            If Not column.AllowDBNull AndAlso Not column.AutoIncrement Then row(column) = PlainValue(column.DataType)
        Next
        For i As Integer = 0 To namesAndValues.Length - 1 Step 2
            row(CStr(namesAndValues(i))) = namesAndValues(i + 1)
        Next
        table.Rows.Add(row)
        Return row
    End Function

    Private Function PlainValue(ByVal type As Type) As Object
        If type Is GetType(Guid) Then Return Guid.NewGuid()
        If type Is GetType(String) Then Return "A"
        If type Is GetType(Boolean) Then Return False
        If type Is GetType(Date) Then Return New Date(2024, 1, 2, 3, 4, 5)
        If type Is GetType(DateTimeOffset) Then Return New DateTimeOffset(2024, 1, 2, 3, 4, 5, TimeSpan.Zero)
        If type Is GetType(Byte()) Then Return New Byte() {1}
        Return Convert.ChangeType(1, type)
    End Function

    ''' <summary>
    ''' Asserts that actual holds the rows of expected, matched by ID, with equal values, and
    ''' unless othersAllowed no other rows.
    ''' </summary>
    Friend Sub AssertSameRows(ByVal expected As DataTable, ByVal actual As DataTable, Optional ByVal othersAllowed As Boolean = False)
        If Not othersAllowed Then Assert.Equal(expected.Rows.Count, actual.Rows.Count)
        For Each row As DataRow In expected.Rows
            Dim other As DataRow = actual.Select("ID = '" & row("ID").ToString() & "'").SingleOrDefault()
            Assert.True(other IsNot Nothing, expected.TableName & " lacks row " & row("ID").ToString())
            For Each column As DataColumn In expected.Columns
                Assert.True(Equals(row(column), other(column.ColumnName)), expected.TableName & "." & column.ColumnName & ": " & row(column).ToString() & " <> " & other(column.ColumnName).ToString())
            Next
        Next
    End Sub

End Module
