''' <summary>
''' Reads a Windows-style INI file as GetPrivateProfileString does: section and key names ignore
''' case, a missing file, section or key gives the default, and ";" starts a comment line.
''' </summary>
Public Class IniFile
    Private ReadOnly FilePath As String
    Private ReadOnly Sections As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal path As String)
        FilePath = path
        If Not IsCFGFileExist Then Exit Sub
        Dim current As Dictionary(Of String, String) = Nothing
        For Each rawLine As String In System.IO.File.ReadAllLines(FilePath)
            Dim line As String = rawLine.Trim
            If line = "" OrElse line.StartsWith(";") Then Continue For
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                Dim name As String = line.Substring(1, line.Length - 2).Trim
                If Not Sections.TryGetValue(name, current) Then
                    current = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                    Sections.Add(name, current)
                End If
            ElseIf current IsNot Nothing AndAlso line.Contains("=") Then
                Dim key As String = line.Substring(0, line.IndexOf("=")).Trim
                If Not current.ContainsKey(key) Then current.Add(key, line.Substring(line.IndexOf("=") + 1).Trim)
            End If
        Next
    End Sub

    ''' <summary>
    ''' True when the file exists.
    ''' </summary>
    Public Function IsCFGFileExist() As Boolean
        Return System.IO.File.Exists(FilePath)
    End Function

    Public Function GetString(ByVal Section As String, ByVal Key As String, ByVal DefaultValue As String) As String
        Dim keys As Dictionary(Of String, String) = Nothing
        Dim value As String = Nothing
        If Sections.TryGetValue(Section, keys) AndAlso keys.TryGetValue(Key, value) Then Return value
        Return DefaultValue
    End Function
End Class
