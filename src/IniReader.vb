''' <summary>
''' Reads and writes one INI file the way the Windows profile functions do: [section] lines and
''' key=value lines, names compared without regard to case, values trimmed of surrounding spaces.
''' </summary>
Public Class IniReader
    Private strPath As String

    Public Sub New(ByVal path As String)
        strPath = path
    End Sub

    ''' <summary>
    ''' Returns the stored value, or defaultValue when the file, section or key is missing.
    ''' </summary>
    Public Function ReadString(ByVal section As String, ByVal key As String, ByVal defaultValue As String) As String
        Dim lines As String() = ReadLines()
        Dim i As Integer = FindKey(lines, section, key)

        If i < 0 Then Return defaultValue
        Return lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
    End Function

    Public Function ReadInteger(ByVal section As String, ByVal key As String, ByVal defaultValue As Integer) As Integer
        Dim strValue As String = ReadString(section, key, Nothing)

        If strValue Is Nothing Then Return defaultValue
        Return CInt(Fix(Val(strValue)))
    End Function

    ''' <summary>
    ''' Replaces the key's value in place, else adds the key at the end of its section, else adds
    ''' the section with the key at the end of the file. Every other line stays as it was.
    ''' </summary>
    Public Sub Write(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines As New List(Of String)(ReadLines())
        Dim i As Integer = FindKey(lines, section, key)
        Dim strLine As String = key & "=" & value

        If i >= 0 Then
            lines(i) = strLine
        Else
            i = FindSection(lines, section)
            If i < 0 Then
                lines.Add("[" & section & "]")
                lines.Add(strLine)
            Else
                ' The key goes after the section's last non-blank line, before any blank lines.
                Dim last As Integer = i
                Do While i + 1 < lines.Count AndAlso Not IsSection(lines(i + 1))
                    i += 1
                    If lines(i).Trim() <> "" Then last = i
                Loop
                lines.Insert(last + 1, strLine)
            End If
        End If
        IO.File.WriteAllText(strPath, String.Join(vbCrLf, lines) & vbCrLf)
    End Sub

    Private Function ReadLines() As String()
        If Not IO.File.Exists(strPath) Then Return New String() {}
        Return IO.File.ReadAllLines(strPath)
    End Function

    Private Shared Function IsSection(ByVal line As String) As Boolean
        Return line.Trim().StartsWith("[")
    End Function

    Private Shared Function FindSection(ByVal lines As IList(Of String), ByVal section As String) As Integer
        For i As Integer = 0 To lines.Count - 1
            If String.Equals(lines(i).Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    Private Shared Function FindKey(ByVal lines As IList(Of String), ByVal section As String, ByVal key As String) As Integer
        Dim i As Integer = FindSection(lines, section)

        If i < 0 Then Return -1
        For i = i + 1 To lines.Count - 1
            If IsSection(lines(i)) Then Exit For
            If lines(i).Contains("=") AndAlso String.Equals(lines(i).Substring(0, lines(i).IndexOf("="c)).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function
End Class
