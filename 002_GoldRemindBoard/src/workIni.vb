Imports System.IO

Namespace workIni
    ''' <summary>
    ''' Reads and writes the ini file named in the constructor: [Section] lines followed by key=value
    ''' lines. Sections and keys match without regard to letter case. The file is read anew on every
    ''' call, so a change made by the other program is seen at once.
    ''' </summary>
    Public Class IniReader
        Private ReadOnly path As String

        Public Sub New(ByVal fileName As String)
            ' The callers join the path with backslashes; here the system's separator stands in for them.
            path = fileName.Replace("\"c, System.IO.Path.DirectorySeparatorChar)
        End Sub

        Private Function ReadLines() As List(Of String)
            If Not File.Exists(path) Then Return New List(Of String)
            Return New List(Of String)(File.ReadAllLines(path))
        End Function

        Private Shared Function SectionOf(ByVal line As String) As String
            line = line.Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then Return line.Substring(1, line.Length - 2)
            Return Nothing
        End Function

        ''' <summary>The index of the section's header line, or -1.</summary>
        Private Shared Function FindSection(ByVal lines As List(Of String), ByVal section As String) As Integer
            For i As Integer = 0 To lines.Count - 1
                If String.Equals(SectionOf(lines(i)), section, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>The index of the key's line within the section that starts at start, or -1.</summary>
        Private Shared Function FindKey(ByVal lines As List(Of String), ByVal start As Integer, ByVal key As String) As Integer
            For i As Integer = start + 1 To lines.Count - 1
                If SectionOf(lines(i)) IsNot Nothing Then Exit For
                Dim equals As Integer = lines(i).IndexOf("="c)
                If equals > 0 AndAlso String.Equals(lines(i).Substring(0, equals).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim lines As List(Of String) = ReadLines()
            Dim start As Integer = FindSection(lines, section)
            If start < 0 Then Return defaultValue
            Dim found As Integer = FindKey(lines, start, key)
            If found < 0 Then Return defaultValue
            Return lines(found).Substring(lines(found).IndexOf("="c) + 1).Trim()
        End Function

        Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
            Dim value As Integer
            If Integer.TryParse(ReadString(section, key, ""), value) Then Return value
            Return defaultValue
        End Function

        Public Function ReadBoolean(ByVal section As String, ByVal key As String, ByVal defaultValue As Boolean) As Boolean
            Dim value As Boolean
            If Boolean.TryParse(ReadString(section, key, ""), value) Then Return value
            Return defaultValue
        End Function

        ''' <summary>Sets the key, adding the section and the key where missing; makes the file and its folder.</summary>
        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As String)
            Dim lines As List(Of String) = ReadLines()
            Dim start As Integer = FindSection(lines, section)
            If start < 0 Then
                lines.Add("[" & section & "]")
                start = lines.Count - 1
            End If
            Dim found As Integer = FindKey(lines, start, key)
            If found >= 0 Then
                lines(found) = key & "=" & value
            Else
                Dim last As Integer = start
                While last + 1 < lines.Count AndAlso SectionOf(lines(last + 1)) Is Nothing
                    last += 1
                End While
                ' A blank line that closes the section stays after the new key.
                While last > start AndAlso lines(last).Trim() = ""
                    last -= 1
                End While
                lines.Insert(last + 1, key & "=" & value)
            End If
            Save(lines)
        End Sub

        Public Sub DeleteSection(ByVal section As String)
            Dim lines As List(Of String) = ReadLines()
            Dim start As Integer = FindSection(lines, section)
            If start < 0 Then Exit Sub
            Dim count As Integer = 1
            While start + count < lines.Count AndAlso SectionOf(lines(start + count)) Is Nothing
                count += 1
            End While
            lines.RemoveRange(start, count)
            Save(lines)
        End Sub

        ''' <summary>The sections, in file order.</summary>
        Public Function GetSectionNames() As List(Of String)
            Dim names As New List(Of String)
            For Each line As String In ReadLines()
                If SectionOf(line) IsNot Nothing Then names.Add(SectionOf(line))
            Next
            Return names
        End Function

        Private Sub Save(ByVal lines As List(Of String))
            Dim folder As String = System.IO.Path.GetDirectoryName(path)
            If folder <> "" Then Directory.CreateDirectory(folder)
            File.WriteAllLines(path, lines)
        End Sub
    End Class
End Namespace
