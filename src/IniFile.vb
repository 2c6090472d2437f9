Imports System.IO
''' <summary>
''' Reads and writes the INI files ([Section] lines, key=value lines) that the game reads too.
''' Section and key names match ignoring case and surrounding spaces.
''' </summary>
Module IniFile

    ''' <summary>
    ''' Returns the trimmed value of key in [section], or the default when the file, the section or
    ''' the key is missing.
    ''' </summary>
    Public Function ReadIni(ByVal FileName As String, ByVal Section As String, ByVal Key As String, ByVal DefaultValue As String) As String
        If Not File.Exists(FileName) Then Return DefaultValue
        Dim current As String = Nothing
        For Each line As String In File.ReadAllLines(FileName)
            Dim text As String = line.Trim()
            If text.StartsWith("[") AndAlso text.Contains("]") Then
                current = text.Substring(1, text.IndexOf("]") - 1).Trim()
            ElseIf current IsNot Nothing AndAlso String.Equals(current, Section.Trim(), StringComparison.OrdinalIgnoreCase) _
                   AndAlso text.Contains("=") AndAlso String.Equals(text.Substring(0, text.IndexOf("=")).Trim(), Key.Trim(), StringComparison.OrdinalIgnoreCase) Then
                Return text.Substring(text.IndexOf("=") + 1).Trim()
            End If
        Next
        Return DefaultValue
    End Function

    ''' <summary>
    ''' Sets key in [section]: an existing key is replaced in place, a missing key is added at the end
    ''' of its section, a missing section at the end of the file; a missing file is created.
    ''' </summary>
    Public Sub writeIni(ByVal FileName As String, ByVal Section As String, ByVal Key As String, ByVal Value As String)
        Dim lines As New List(Of String)
        If File.Exists(FileName) Then lines.AddRange(File.ReadAllLines(FileName))
        Dim inSection As Boolean = False
        Dim insertAt As Integer = -1
        For i As Integer = 0 To lines.Count - 1
            Dim text As String = lines(i).Trim()
            If text.StartsWith("[") AndAlso text.Contains("]") Then
                If inSection Then Exit For
                inSection = String.Equals(text.Substring(1, text.IndexOf("]") - 1).Trim(), Section.Trim(), StringComparison.OrdinalIgnoreCase)
                If inSection Then insertAt = i + 1
            ElseIf inSection AndAlso text <> "" Then
                If text.Contains("=") AndAlso String.Equals(text.Substring(0, text.IndexOf("=")).Trim(), Key.Trim(), StringComparison.OrdinalIgnoreCase) Then
                    lines(i) = Key & "=" & Value
                    File.WriteAllLines(FileName, lines)
                    Exit Sub
                End If
                insertAt = i + 1
            End If
        Next
        If insertAt < 0 Then
            lines.Add("[" & Section & "]")
            insertAt = lines.Count
        End If
        lines.Insert(insertAt, Key & "=" & Value)
        File.WriteAllLines(FileName, lines)
    End Sub

End Module
