' A stand-in for SQL Server, for this project's tests and example (not a product).
' Functions registered in SQLite: the T-SQL ones the rewritten SQL calls, and xml_rows,
' split_list and soundex for the procedure files.

Public Module SqlFunctions

    Public Sub Register(ByVal connection As SqliteConnection)
        connection.CreateFunction("getdate", Function() Date.Now.ToString(TdsType.DateTimeFormat, CultureInfo.InvariantCulture))
        connection.CreateFunction("sysdatetimeoffset", Function() DateTimeOffset.Now.ToString(TdsType.DateTimeOffsetFormat, CultureInfo.InvariantCulture))
        connection.CreateFunction("newid", Function() Guid.NewGuid().ToString().ToUpperInvariant())
        connection.CreateFunction("todatetime", Function(value As Object) DateText(value, Function(v) TdsType.AsDate(v).ToString(TdsType.DateTimeFormat, CultureInfo.InvariantCulture)), True)
        connection.CreateFunction("todatetime2", Function(value As Object) DateText(value, Function(v) TdsType.AsDate(v).ToString("yyyy-MM-dd HH:mm:ss.fffffff", CultureInfo.InvariantCulture)), True)
        connection.CreateFunction("todatetimeoffset", Function(value As Object) DateText(value, Function(v) TdsType.AsDateTimeOffset(v).ToString(TdsType.DateTimeOffsetFormat, CultureInfo.InvariantCulture)), True)
        connection.CreateFunction("switchoffset", Function(value As Object, offset As String) DateText(value, Function(v) TdsType.AsDateTimeOffset(v).ToOffset(ParseOffset(offset)).ToString(TdsType.DateTimeOffsetFormat, CultureInfo.InvariantCulture)), True)
        connection.CreateFunction("xml_rows", Function(document As String, element As String) XmlRows(document, element), True)
        connection.CreateFunction("split_list", Function(text As String, separator As String) SplitList(text, separator), True)
        connection.CreateFunction("soundex", Function(text As String) Soundex(text), True)
    End Sub

    Private Function DateText(ByVal value As Object, ByVal convert As Func(Of Object, String)) As String
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
        Return convert(value)
    End Function

    Private Function ParseOffset(ByVal offset As String) As TimeSpan
        Dim text As String = offset.Trim()
        Dim sign As Integer = If(text.StartsWith("-"), -1, 1)
        Return TimeSpan.ParseExact(text.TrimStart("+"c, "-"c), "hh\:mm", CultureInfo.InvariantCulture) * sign
    End Function

    ''' <summary>
    ''' A JSON array with one object per element of that local name (any depth): its attributes
    ''' and its child elements' text as properties.
    ''' </summary>
    Public Function XmlRows(ByVal document As String, ByVal element As String) As String
        Dim rows As New List(Of Dictionary(Of String, String))
        If Not String.IsNullOrWhiteSpace(document) Then
            For Each node As Xml.Linq.XElement In Xml.Linq.XDocument.Parse(document).Descendants().Where(Function(e) e.Name.LocalName = element)
                Dim row As New Dictionary(Of String, String)
                For Each attribute As Xml.Linq.XAttribute In node.Attributes().Where(Function(a) Not a.IsNamespaceDeclaration)
                    row(attribute.Name.LocalName) = attribute.Value
                Next
                For Each child As Xml.Linq.XElement In node.Elements()
                    If Not row.ContainsKey(child.Name.LocalName) Then row(child.Name.LocalName) = child.Value
                Next
                rows.Add(row)
            Next
        End If
        Return Json.JsonSerializer.Serialize(rows)
    End Function

    ''' <summary>
    ''' A JSON array of the trimmed, non-empty pieces of text.
    ''' </summary>
    Public Function SplitList(ByVal text As String, ByVal separator As String) As String
        If text Is Nothing Then Return "[]"
        Dim pieces As String() = text.Split(New String() {If(String.IsNullOrEmpty(separator), ",", separator)}, StringSplitOptions.None)
        Return Json.JsonSerializer.Serialize(pieces.Select(Function(p) p.Trim()).Where(Function(p) p.Length > 0).ToList())
    End Function

    ''' <summary>
    ''' The four-character SOUNDEX code: the first letter, then the digits of the following
    ''' consonants, with repeats (also across H and W) counted once, padded with zeros.
    ''' </summary>
    Public Function Soundex(ByVal text As String) As String
        If text Is Nothing Then Return Nothing
        Dim letters As String = New String(text.ToUpperInvariant().Where(Function(c) c >= "A"c AndAlso c <= "Z"c).ToArray())
        If letters.Length = 0 Then Return ""
        Const codes As String = "01230120022455012623010202"
        Dim result As New StringBuilder(letters.Substring(0, 1))
        Dim last As Char = codes(AscW(letters(0)) - 65)
        For Each c As Char In letters.Substring(1)
            Dim code As Char = codes(AscW(c) - 65)
            If c = "H"c OrElse c = "W"c Then Continue For
            If code <> "0"c AndAlso code <> last Then result.Append(code)
            last = code
            If result.Length = 4 Then Exit For
        Next
        Return result.ToString().PadRight(4, "0"c)
    End Function

End Module
