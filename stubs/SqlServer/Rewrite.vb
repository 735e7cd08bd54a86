' Part of the SQL Server stand-in: rewrites the T-SQL forms that the program's SQL uses into
' PostgreSQL, and gives result columns the spelling the query wrote them in.
Imports System.Text.RegularExpressions

Public Module Rewrite
    Private ReadOnly Literal As New Regex("'(?:[^']|'')*'")

    ''' <summary>Applies the rewrites outside string literals.</summary>
    Public Function ToPostgres(ByVal sql As String) As String
        Dim literals As New List(Of String)
        Dim masked As String = Literal.Replace(sql, Function(m)
                                                         literals.Add(m.Value)
                                                         Return "'" & ChrW(&HE000 + literals.Count - 1) & "'"
                                                     End Function)
        Dim s As String = masked
        s = Regex.Replace(s, "\[([^\]]+)\]", Function(m) """" & m.Groups(1).Value.ToLowerInvariant() & """")
        s = Regex.Replace(s, "\bGETDATE\s*\(\s*\)", "localtimestamp", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\bISNULL\s*\(", "COALESCE(", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\bCONVERT\s*\(\s*N?VARCHAR\s*\(\s*\d+\s*\)\s*,\s*([^,()]+?)\s*,\s*103\s*\)", "to_char($1, 'DD/MM/YYYY')", RegexOptions.IgnoreCase)
        s = Regex.Replace(s, "\bdelete\s+(?!from\b)([\w""]+)", "delete from $1", RegexOptions.IgnoreCase)
        ' + next to a string literal joins strings.
        s = Regex.Replace(s, "\+(?=\s*')|(?<='\s*)\+", "||")
        Dim top As Match = Regex.Match(s, "\bselect\s+top\s+(\d+)\s+", RegexOptions.IgnoreCase)
        If top.Success Then
            s = (s.Substring(0, top.Index) & "select " & s.Substring(top.Index + top.Length)).TrimEnd().TrimEnd(";"c) & " limit " & top.Groups(1).Value
        End If
        Return Regex.Replace(s, "'([\uE000-\uF8FF])'", Function(m) literals(AscW(m.Groups(1).Value) - &HE000))
    End Function

    ''' <summary>The spelling of a result column as the query writes it; else upper case.</summary>
    Public Function Spelling(ByVal name As String, ByVal sql As String) As String
        For Each m As Match In Regex.Matches(sql, "\w+")
            If String.Equals(m.Value, name, StringComparison.OrdinalIgnoreCase) Then Return m.Value
        Next
        Return name.ToUpperInvariant()
    End Function
End Module
