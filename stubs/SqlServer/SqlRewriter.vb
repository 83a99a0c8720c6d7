' A stand-in for SQL Server, for this project's tests and example (not a product).
' Rewrites the T-SQL forms that the project's SQL uses into SQLite, and splits a text into
' statements. Literals, bracketed names and comments are set aside first so that no rewrite
' touches them.

Public Module SqlRewriter

    Private Const Open As Char = ChrW(1)
    Private Const Close As Char = ChrW(2)
    Private Const Done As Char = ChrW(3)

    ''' <summary>
    ''' The statements of a T-SQL text, each rewritten for SQLite; empty ones are left out.
    ''' </summary>
    Public Function Statements(ByVal sql As String) As List(Of String)
        Dim pieces As New List(Of String)
        Dim saved As New List(Of String)
        Dim text As String = Mask(sql, saved)
        text = Regex.Replace(text, "(?im)^\s*GO\s*$", ";")
        text = Regex.Replace(text, "\bSET\s+(NOCOUNT|ANSI_NULLS|QUOTED_IDENTIFIER|ANSI_WARNINGS|ARITHABORT|XACT_ABORT)\s+(ON|OFF)\b", ";", RegexOptions.IgnoreCase)
        text = Regex.Replace(text, "(?<![\w.])dbo\.", "", RegexOptions.IgnoreCase)
        text = Regex.Replace(text, "\(\s*MAX\s*\)", "(-1)", RegexOptions.IgnoreCase)
        text = Regex.Replace(text, "\bISNULL\s*\(", "IFNULL(", RegexOptions.IgnoreCase)
        text = Regex.Replace(text, "\bWITH\s*\(\s*NOLOCK\s*\)", "", RegexOptions.IgnoreCase)
        For Each piece As String In text.Split(";"c)
            If piece.Trim().Length = 0 Then Continue For
            piece = RewriteTop(piece)
            piece = RewriteCasts(piece)
            pieces.Add(Restore(piece.Replace(Done, ""), saved).Trim())
        Next
        Return pieces
    End Function

    ''' <summary>
    ''' The distinct parameter names (@Name) a statement refers to, as spelled there.
    ''' </summary>
    Public Function ParameterNames(ByVal statement As String) As List(Of String)
        Dim text As String = Mask(statement, New List(Of String))
        Return Regex.Matches(text, "(?<![@\w])@\w+").Cast(Of Match)().Select(Function(m) m.Value).Distinct().ToList()
    End Function

    ''' <summary>
    ''' Table names after FROM, JOIN, INTO and UPDATE.
    ''' </summary>
    Public Function TableNames(ByVal statement As String) As List(Of String)
        Return Regex.Matches(statement, "\b(?:FROM|JOIN|INTO|UPDATE)\s+\[?(\w+)\]?", RegexOptions.IgnoreCase).Cast(Of Match)().Select(Function(m) m.Groups(1).Value).Distinct().ToList()
    End Function

    ''' <summary>
    ''' The TDS command of a statement for DONE tokens: SELECT, INSERT, DELETE, UPDATE, or 0.
    ''' </summary>
    Public Function CommandOf(ByVal statement As String) As Integer
        Select Case Regex.Match(statement, "^\W*(\w+)").Groups(1).Value.ToUpperInvariant()
            Case "SELECT", "WITH", "VALUES" : Return &HC1
            Case "INSERT" : Return &HC3
            Case "DELETE" : Return &HC4
            Case "UPDATE" : Return &HC5
            Case Else : Return 0
        End Select
    End Function

    ''' <summary>
    ''' Replaces each string literal and bracketed or quoted name by a placeholder kept in saved,
    ''' drops comments, the N of N'..' and the [dbo]. prefix.
    ''' </summary>
    Private Function Mask(ByVal sql As String, ByVal saved As List(Of String)) As String
        Dim result As New StringBuilder
        Dim i As Integer = 0
        While i < sql.Length
            Dim c As Char = sql(i)
            If c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                While i < sql.Length AndAlso sql(i) <> vbLf
                    i += 1
                End While
                result.Append(" "c)
            ElseIf c = "/"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "*"c Then
                Dim [end] As Integer = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If([end] < 0, sql.Length, [end] + 2)
                result.Append(" "c)
            ElseIf c = "'"c OrElse c = "["c OrElse c = """"c Then
                Dim closing As Char = If(c = "["c, "]"c, c)
                Dim j As Integer = i + 1
                Do While j < sql.Length
                    If sql(j) = closing Then
                        If j + 1 < sql.Length AndAlso sql(j + 1) = closing Then
                            j += 2
                            Continue Do
                        End If
                        Exit Do
                    End If
                    j += 1
                Loop
                Dim token As String = sql.Substring(i, Math.Min(j + 1, sql.Length) - i)
                i = j + 1
                If c = "'"c AndAlso result.Length > 0 AndAlso (result(result.Length - 1) = "N"c OrElse result(result.Length - 1) = "n"c) AndAlso
                    (result.Length = 1 OrElse Not (Char.IsLetterOrDigit(result(result.Length - 2)) OrElse result(result.Length - 2) = "_"c)) Then
                    result.Length -= 1
                End If
                If c = "["c AndAlso String.Equals(token, "[dbo]", StringComparison.OrdinalIgnoreCase) AndAlso i < sql.Length AndAlso sql(i) = "."c Then
                    i += 1
                    Continue While
                End If
                result.Append(Open).Append(saved.Count).Append(Close)
                saved.Add(token)
                Continue While
            Else
                result.Append(c)
                i += 1
            End If
        End While
        Return result.ToString()
    End Function

    Private Function Restore(ByVal text As String, ByVal saved As List(Of String)) As String
        Return Regex.Replace(text, Open & "(\d+)" & Close, Function(m) saved(CInt(m.Groups(1).Value)))
    End Function

    ''' <summary>
    ''' Where the query that starts at position ends: the parenthesis that closes its level, or
    ''' the end of the text.
    ''' </summary>
    Private Function EndOfLevel(ByVal text As String, ByVal position As Integer) As Integer
        Dim depth As Integer = 0
        For j As Integer = position To text.Length - 1
            If text(j) = "("c Then
                depth += 1
            ElseIf text(j) = ")"c Then
                If depth = 0 Then Return j
                depth -= 1
            End If
        Next
        Return text.Length
    End Function

    ''' <summary>
    ''' SELECT TOP (n) / TOP n ... becomes SELECT ... LIMIT n at the end of that query.
    ''' </summary>
    Private Function RewriteTop(ByVal text As String) As String
        Do
            Dim m As Match = Regex.Match(text, "\bTOP\b\s*(?:\(\s*([^()]+?)\s*\)|(\d+|@\w+))(\s+PERCENT)?", RegexOptions.IgnoreCase)
            If Not m.Success Then Return text
            Dim count As String = If(m.Groups(1).Success, m.Groups(1).Value, m.Groups(2).Value)
            Dim [end] As Integer = EndOfLevel(text, m.Index + m.Length)
            Dim limit As String = If(m.Groups(3).Success, "", " LIMIT " & count & " ")
            text = text.Substring(0, m.Index) & text.Substring(m.Index + m.Length, [end] - m.Index - m.Length).TrimEnd() & limit & text.Substring([end])
        Loop
    End Function

    ''' <summary>
    ''' CAST(v AS type) and CONVERT(type, v [, style]) become SQLite casts or the stand-in's date
    ''' functions, innermost first.
    ''' </summary>
    Private Function RewriteCasts(ByVal text As String) As String
        Do
            Dim matches As MatchCollection = Regex.Matches(text, "\b(CAST|CONVERT)\s*\(", RegexOptions.IgnoreCase)
            If matches.Count = 0 Then Return text
            Dim m As Match = matches(matches.Count - 1)
            Dim start As Integer = m.Index + m.Length
            Dim [end] As Integer = EndOfLevel(text, start)
            Dim inner As String = text.Substring(start, [end] - start)
            Dim value As String
            Dim type As String
            If m.Groups(1).Value.ToUpperInvariant() = "CAST" Then
                Dim asAt As Match = Regex.Matches(inner, "\bAS\b", RegexOptions.IgnoreCase).Cast(Of Match)().Last(Function(a) Depth(inner, a.Index) = 0)
                value = inner.Substring(0, asAt.Index)
                type = inner.Substring(asAt.Index + 2)
            Else
                Dim comma As Integer = Enumerable.Range(0, inner.Length).First(Function(k) inner(k) = ","c AndAlso Depth(inner, k) = 0)
                type = inner.Substring(0, comma)
                value = inner.Substring(comma + 1)
                Dim styleComma As Integer = Enumerable.Range(0, value.Length).Where(Function(k) value(k) = ","c AndAlso Depth(value, k) = 0).DefaultIfEmpty(-1).First()
                If styleComma >= 0 Then value = value.Substring(0, styleComma)
            End If
            text = text.Substring(0, m.Index) & CastTo(value.Trim(), type.Trim()) & text.Substring(Math.Min([end] + 1, text.Length))
        Loop
    End Function

    Private Function Depth(ByVal text As String, ByVal position As Integer) As Integer
        Dim d As Integer = 0
        For k As Integer = 0 To position - 1
            If text(k) = "("c Then d += 1
            If text(k) = ")"c Then d -= 1
        Next
        Return d
    End Function

    Private Function CastTo(ByVal value As String, ByVal type As String) As String
        Dim name As String = Regex.Match(type, "^\w+").Value.ToLowerInvariant()
        Select Case name
            Case "varchar", "nvarchar", "char", "nchar", "text", "ntext", "xml", "sysname"
                Return "CAST" & Done & "(" & value & " AS TEXT)"
            Case "int", "bigint", "smallint", "tinyint", "bit"
                Return "CAST" & Done & "(" & value & " AS INTEGER)"
            Case "decimal", "numeric", "float", "real", "money", "smallmoney"
                Return "CAST" & Done & "(" & value & " AS REAL)"
            Case "varbinary", "binary", "image"
                Return "CAST" & Done & "(" & value & " AS BLOB)"
            Case "uniqueidentifier"
                Return "upper(" & value & ")"
            Case "datetime", "smalldatetime"
                Return "todatetime(" & value & ")"
            Case "datetime2"
                Return "todatetime2(" & value & ")"
            Case "datetimeoffset"
                Return "todatetimeoffset(" & value & ")"
            Case Else
                Return "(" & value & ")"
        End Select
    End Function

End Module
