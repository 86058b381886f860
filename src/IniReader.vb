Imports System.IO

Namespace workIni
    ''' <summary>
    ''' Reads and writes a plain INI file: [section] lines and key=value lines below them. Sections
    ''' and keys are found without regard to case; the file is created on the first write.
    ''' </summary>
    Public Class IniReader
        ''' <summary>
        ''' Every read and write reopens the file through this path. Nothing is cached, so each call
        ''' sees changes made by any earlier call.
        ''' </summary>
        Private ReadOnly path As String

        Public Sub New(ByVal path As String)
            Me.path = path
        End Sub

        ''' <summary>
        ''' A missing file gives an empty list. Reads then return their defaults and GetSectionNames
        ''' returns an empty list.
        ''' </summary>
        Private Function ReadLines() As List(Of String)
            If File.Exists(path) Then Return New List(Of String)(File.ReadAllLines(path))
            Return New List(Of String)
        End Function

        ''' <summary>
        ''' Lines are trimmed before the bracket test, so "  [Stat] " gives "Stat". Any other line
        ''' gives Nothing, which SectionEnd and GetSectionNames use to tell headers from key lines.
        ''' </summary>
        Private Shared Function SectionOf(ByVal line As String) As String
            line = line.Trim()
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then Return line.Substring(1, line.Length - 2)
            Return Nothing
        End Function

        ''' <summary>Index of the section's header line, or -1.</summary>
        Private Shared Function FindSection(ByVal lines As List(Of String), ByVal section As String) As Integer
            ' Only the first header with a matching name is found. A later duplicate section is
            ' never read or written by name.
            Return lines.FindIndex(Function(l) String.Equals(SectionOf(l), section, StringComparison.OrdinalIgnoreCase))
        End Function

        ''' <summary>Index just past the section's last line.</summary>
        Private Shared Function SectionEnd(ByVal lines As List(Of String), ByVal start As Integer) As Integer
            ' The scan stops at the next header or at the end of the list. For example, with lines
            ' "[A]", "x=1", "[B]" and start 0, it returns 2.
            Dim i As Integer = start + 1
            While i < lines.Count AndAlso SectionOf(lines(i)) Is Nothing
                i += 1
            End While
            Return i
        End Function

        Private Shared Function FindKey(ByVal lines As List(Of String), ByVal start As Integer, ByVal key As String) As Integer
            ' Only lines with an "=" after at least one character count as keys. The key part is
            ' trimmed and compared without regard to case, and the first match wins.
            For i As Integer = start + 1 To SectionEnd(lines, start) - 1
                Dim eq As Integer = lines(i).IndexOf("="c)
                If eq > 0 AndAlso String.Equals(lines(i).Substring(0, eq).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function

        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim lines = ReadLines()
            Dim start As Integer = FindSection(lines, section)
            If start < 0 Then Return defaultValue
            Dim i As Integer = FindKey(lines, start, key)
            If i < 0 Then Return defaultValue
            ' The value is everything after the first "=", trimmed, so "a=b=c" read with key "a"
            ' gives "b=c".
            Return lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
        End Function

        Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
            Dim value As Integer
            ' A missing key gives an empty string, which fails TryParse. A missing key and a
            ' non-numeric value both return defaultValue.
            If Integer.TryParse(ReadString(section, key, ""), value) Then Return value
            Return defaultValue
        End Function

        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As Object)
            Dim lines = ReadLines()
            Dim line As String = key & "=" & CStr(value)
            Dim start As Integer = FindSection(lines, section)
            ' A new section is appended at the end of the file, with its header and this one key.
            If start < 0 Then
                lines.Add("[" & section & "]")
                lines.Add(line)
            Else
                Dim i As Integer = FindKey(lines, start, key)
                ' A new key goes at SectionEnd, before the next header, so it stays inside its
                ' section.
                If i >= 0 Then lines(i) = line Else lines.Insert(SectionEnd(lines, start), line)
            End If
            ' A write that the file system refuses leaves the file as it is.
            Try
                File.WriteAllLines(path, lines)
            Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            End Try
        End Sub

        Public Function GetSectionNames() As List(Of String)
            ' Names come in file order, and duplicates are kept. Form1 takes Count as the number
            ' of reminders.
            Return ReadLines().Select(AddressOf SectionOf).Where(Function(s) s IsNot Nothing).ToList()
        End Function

        Public Sub DeleteSection(ByVal section As String)
            Dim lines = ReadLines()
            Dim start As Integer = FindSection(lines, section)
            If start < 0 Then Return
            ' The header and every line up to the next header are removed. Unlike Write, a failed
            ' write here is not caught and reaches the caller.
            lines.RemoveRange(start, SectionEnd(lines, start) - start)
            File.WriteAllLines(path, lines)
        End Sub
    End Class
End Namespace
