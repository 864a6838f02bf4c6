Imports System.IO

''' <summary>
''' A settings file of [section] headers and key=value lines. Section and key names compare
''' without regard to case.
''' </summary>
Public Class IniFile
    Private ReadOnly FilePath As String

    Public Sub New(path As String)
        FilePath = path
    End Sub

    Private Shared Function SectionOf(line As String) As String
        Dim text As String = line.Trim()
        If text.StartsWith("[") AndAlso text.EndsWith("]") Then Return text.Substring(1, text.Length - 2).Trim()
        Return Nothing
    End Function

    Private Shared Function IsKey(line As String, key As String) As Boolean
        Dim equals As Integer = line.IndexOf("="c)
        Return equals > 0 AndAlso String.Equals(line.Substring(0, equals).Trim(), key, StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' The value of key in section, or defaultValue when the file, the section or the key is missing.
    ''' </summary>
    Public Function GetValue(section As String, key As String, defaultValue As String) As String
        If Not File.Exists(FilePath) Then Return defaultValue
        Dim current As String = Nothing
        For Each line As String In File.ReadAllLines(FilePath)
            If SectionOf(line) IsNot Nothing Then
                current = SectionOf(line)
            ElseIf String.Equals(current, section, StringComparison.OrdinalIgnoreCase) AndAlso IsKey(line, key) Then
                Return line.Substring(line.IndexOf("="c) + 1).Trim()
            End If
        Next
        Return defaultValue
    End Function

    ''' <summary>
    ''' Writes key=value into section, creating the file and the section when they are missing.
    ''' Every other line of the file stays as it was.
    ''' </summary>
    Public Sub SetValue(section As String, key As String, value As String)
        Dim lines As New List(Of String)
        If File.Exists(FilePath) Then lines.AddRange(File.ReadAllLines(FilePath))
        Dim current As String = Nothing
        Dim insertAt As Integer = -1
        For i As Integer = 0 To lines.Count - 1
            If SectionOf(lines(i)) IsNot Nothing Then
                current = SectionOf(lines(i))
                If String.Equals(current, section, StringComparison.OrdinalIgnoreCase) Then insertAt = i + 1
            ElseIf String.Equals(current, section, StringComparison.OrdinalIgnoreCase) Then
                If IsKey(lines(i), key) Then
                    lines(i) = key & "=" & value
                    File.WriteAllLines(FilePath, lines)
                    Return
                End If
                If lines(i).Trim() <> "" Then insertAt = i + 1
            End If
        Next
        If insertAt < 0 Then
            lines.Add("[" & section & "]")
            lines.Add(key & "=" & value)
        Else
            lines.Insert(insertAt, key & "=" & value)
        End If
        File.WriteAllLines(FilePath, lines)
    End Sub

    Public Sub IniWriteString(section As String, key As String, value As String)
        SetValue(section, key, value)
    End Sub
End Class
