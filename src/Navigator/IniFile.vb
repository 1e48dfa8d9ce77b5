' Keeps a settings file as a list of lines and edits it one line at a time. GetValue and HasEntry
' find a line through FindKey, which locates the section header with FindSection and then scans
' only until the next header. SetValue uses the same lookup to replace or insert one line, then
' writes the whole list back. Nothing is held between calls, so changes made to the file by other
' code show up on the next call.
Imports System.IO

Namespace Updater.Utils

    ''' <summary>
    ''' A settings file of [SECTION] headers and KEY=value lines. Every call reads or rewrites the
    ''' file itself, so a deleted file reads as empty; section and key names ignore case.
    ''' </summary>
    Public Class IniFile

        Private ReadOnly _path As String

        Public Sub New(path As String)
            _path = path
        End Sub

        Public Function GetValue(section As String, key As String, Optional defaultValue As String = "") As String
            Dim lines = ReadLines()
            Dim index = FindKey(lines, section, key)
            If index < 0 Then Return defaultValue
            Dim line = lines(index)
            ' Everything after the first '=' is the value, so the line "Url=a=b" returns "a=b".
            ' Spaces around the value are trimmed.
            Return line.Substring(line.IndexOf("="c) + 1).Trim()
        End Function

        Public Function HasEntry(section As String, key As String) As Boolean
            Return FindKey(ReadLines(), section, key) >= 0
        End Function

        Public Sub SetValue(section As String, key As String, value As String)
            Dim lines = ReadLines()
            Dim entry = $"{key}={value}"
            Dim index = FindKey(lines, section, key)
            If index >= 0 Then
                ' The key text and any spacing before '=' are kept exactly as written, and only
                ' what follows is replaced. Setting "new" on "Name = old" gives "Name =new".
                lines(index) = lines(index).Substring(0, lines(index).IndexOf("="c) + 1) & value
            Else
                Dim start = FindSection(lines, section)
                ' A section that does not exist yet is added at the end of the file together with
                ' its key, so a new file holds just those two lines.
                If start < 0 Then
                    lines.Add($"[{section}]")
                    lines.Add(entry)
                Else
                    Dim insertAt = start + 1
                    ' Walks to the next section header or to the end of the list, so the new key
                    ' lands after the section's last line.
                    While insertAt < lines.Count AndAlso Not IsSection(lines(insertAt))
                        insertAt += 1
                    End While
                    ' Blank lines before the next section stay after the new key.
                    While insertAt > start + 1 AndAlso lines(insertAt - 1).Trim() = ""
                        insertAt -= 1
                    End While
                    lines.Insert(insertAt, entry)
                End If
            End If
            Dim folder = Path.GetDirectoryName(_path)
            ' A bare file name such as "settings.ini" has no folder part, so no directory is
            ' created for it.
            If Not String.IsNullOrEmpty(folder) Then Directory.CreateDirectory(folder)
            ' The whole file is rewritten on every call, and all other lines keep their order.
            File.WriteAllLines(_path, lines)
        End Sub

        Private Function ReadLines() As List(Of String)
            If Not File.Exists(_path) Then Return New List(Of String)
            Return File.ReadAllLines(_path).ToList()
        End Function

        Private Shared Function IsSection(line As String) As Boolean
            Dim text = line.Trim()
            Return text.StartsWith("[") AndAlso text.EndsWith("]")
        End Function

        Private Shared Function FindSection(lines As List(Of String), section As String) As Integer
            For i = 0 To lines.Count - 1
                ' Header text is compared after removing brackets and spaces, so "[ Main ]"
                ' matches "main". When a section name appears twice, the first header wins.
                If IsSection(lines(i)) AndAlso String.Equals(lines(i).Trim().Trim("["c, "]"c).Trim(), section, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Private Shared Function FindKey(lines As List(Of String), section As String, key As String) As Integer
            Dim start = FindSection(lines, section)
            If start < 0 Then Return -1
            For i = start + 1 To lines.Count - 1
                ' The search stops at the next header, so the same key in a later section is never
                ' returned.
                If IsSection(lines(i)) Then Exit For
                Dim equals = lines(i).IndexOf("="c)
                ' Requiring equals > 0 skips lines with no '=' and lines that begin with '=',
                ' since neither has a key.
                If equals > 0 AndAlso String.Equals(lines(i).Substring(0, equals).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

    End Class

End Namespace
