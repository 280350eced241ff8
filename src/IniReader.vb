Imports System.IO

Namespace workIni

    ''' <summary>
    ''' Reads and writes an ini file of [section] headers and key=value lines, as the program keeps its
    ''' settings (set.ini) and its entries (pass.dll). Every call reads or writes the file itself, so several
    ''' readers may point at one file, and a file replaced between calls is read anew. A missing file reads as
    ''' empty and the first write creates it. Keys that stand before any header belong to the section "".
    ''' </summary>
    Public Class IniReader
        Private ReadOnly path As String

        Public Sub New(ByVal path As String)
            Me.path = path
        End Sub

        Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
            Dim lines As List(Of String) = ReadLines()
            Dim i As Integer = FindKey(lines, section, key)
            If i < 0 Then Return defaultValue
            Return lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
        End Function

        Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
            Dim value As Integer
            If Integer.TryParse(ReadString(section, key, ""), value) Then Return value
            Return defaultValue
        End Function

        Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As Object)
            Dim lines As List(Of String) = ReadLines()
            Dim line As String = key & "=" & CStr(value)
            Dim i As Integer = FindKey(lines, section, key)
            If i >= 0 Then
                lines(i) = line
            ElseIf section = "" Then
                lines.Insert(0, line)
            Else
                Dim start As Integer = SectionStart(lines, section)
                If start < 0 Then
                    lines.Add("[" & section & "]")
                    lines.Add(line)
                Else
                    lines.Insert(SectionEnd(lines, start), line)
                End If
            End If
            File.WriteAllLines(path, lines)
        End Sub

        Public Sub DeleteSection(ByVal section As String)
            Dim lines As List(Of String) = ReadLines()
            Dim start As Integer = SectionStart(lines, section)
            If start < 0 Then Return
            Dim first As Integer = If(section = "", 0, start - 1)
            lines.RemoveRange(first, SectionEnd(lines, start) - first)
            File.WriteAllLines(path, lines)
        End Sub

        Public Sub DeleteKey(ByVal section As String, ByVal key As String)
            Dim lines As List(Of String) = ReadLines()
            Dim i As Integer = FindKey(lines, section, key)
            If i < 0 Then Return
            lines.RemoveAt(i)
            File.WriteAllLines(path, lines)
        End Sub

        ''' <summary>The section names in file order; "" first when keys stand before any header.</summary>
        Public Function GetSectionNames() As List(Of String)
            Dim names As New List(Of String)
            For Each line As String In ReadLines()
                If IsHeader(line) Then
                    names.Add(HeaderName(line))
                ElseIf names.Count = 0 And line.Contains("=") Then
                    names.Add("")
                End If
            Next
            Return names
        End Function

        Private Function ReadLines() As List(Of String)
            If Not File.Exists(path) Then Return New List(Of String)
            Return New List(Of String)(File.ReadAllLines(path))
        End Function

        Private Shared Function IsHeader(ByVal line As String) As Boolean
            line = line.Trim()
            Return line.StartsWith("[") And line.EndsWith("]")
        End Function

        Private Shared Function HeaderName(ByVal line As String) As String
            line = line.Trim()
            Return line.Substring(1, line.Length - 2).Trim()
        End Function

        ''' <summary>The index of the first line inside the section, or -1 when it has no header.</summary>
        Private Shared Function SectionStart(ByVal lines As List(Of String), ByVal section As String) As Integer
            If section = "" Then Return 0
            For i As Integer = 0 To lines.Count - 1
                If IsHeader(lines(i)) AndAlso String.Equals(HeaderName(lines(i)), section, StringComparison.OrdinalIgnoreCase) Then Return i + 1
            Next
            Return -1
        End Function

        Private Shared Function SectionEnd(ByVal lines As List(Of String), ByVal start As Integer) As Integer
            For i As Integer = start To lines.Count - 1
                If IsHeader(lines(i)) Then Return i
            Next
            Return lines.Count
        End Function

        Private Shared Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String) As Integer
            Dim start As Integer = SectionStart(lines, section)
            If start < 0 Then Return -1
            For i As Integer = start To SectionEnd(lines, start) - 1
                Dim equals As Integer = lines(i).IndexOf("="c)
                If equals > 0 AndAlso Not lines(i).TrimStart().StartsWith(";") AndAlso
                    String.Equals(lines(i).Substring(0, equals).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Return -1
        End Function
    End Class

End Namespace
