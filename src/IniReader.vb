Namespace workIni

    ''' <summary>
    ''' A settings file of [section] headers and key=value lines. Section and key names match
    ''' without regard to case, as in Windows INI files. The path is used as given.
    ''' </summary>
    Public Class IniReader
        Private ReadOnly path As String

        Public Sub New(ByVal path As String)
            Me.path = path
        End Sub

        ''' <summary>
        ''' The value of key in section, or defaultValue when the file, the section or the key is
        ''' missing.
        ''' </summary>
        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim lines = ReadLines()
            Dim index = FindKey(lines, section, key, Nothing)
            If index < 0 Then Return defaultValue
            Return lines(index).Substring(lines(index).IndexOf("="c) + 1).Trim()
        End Function

        ''' <summary>
        ''' Replaces the key's line, or adds the key at the end of its section, or appends the
        ''' section. The file is created when it is missing.
        ''' </summary>
        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As String)
            Dim lines = ReadLines()
            Dim sectionEnd As Integer
            Dim index = FindKey(lines, section, key, sectionEnd)
            If index >= 0 Then
                lines(index) = key & "=" & value
            Else
                If sectionEnd < 0 Then
                    lines.Add("[" & section & "]")
                    sectionEnd = lines.Count
                End If
                lines.Insert(sectionEnd, key & "=" & value)
            End If
            IO.File.WriteAllLines(path, lines)
        End Sub

        Private Function ReadLines() As List(Of String)
            If Not IO.File.Exists(path) Then Return New List(Of String)
            Return IO.File.ReadAllLines(path).ToList()
        End Function

        ''' <summary>
        ''' The index of the key's line, or -1. sectionEnd is the index after the section's last
        ''' entry, or -1 when the file has no such section.
        ''' </summary>
        Private Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String, ByRef sectionEnd As Integer) As Integer
            Dim inSection = False
            sectionEnd = -1
            For i = 0 To lines.Count - 1
                Dim line = lines(i).Trim()
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    inSection = String.Equals(line.Substring(1, line.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
                    If inSection Then sectionEnd = i + 1
                ElseIf inSection AndAlso line.Contains("=") Then
                    If String.Equals(line.Substring(0, line.IndexOf("="c)).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
                    sectionEnd = i + 1
                End If
            Next
            Return -1
        End Function
    End Class

End Namespace
