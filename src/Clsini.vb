Imports System.IO
''' <summary>
''' A settings file in INI form: "[section]" lines, each followed by its "key=value" lines.
''' Sections and keys match whatever their case.
''' </summary>
Public Class Clsini
    Dim path As String

    Public Sub New(ByVal filename As String)
        path = filename
    End Sub

    Private Function ReadLines() As List(Of String)
        If File.Exists(path) Then Return New List(Of String)(File.ReadAllLines(path))
        Return New List(Of String)
    End Function

    ''' <summary>
    ''' Returns the line of key in section, or -1. after is the line just past the section, where a
    ''' new key goes (-1 when the section is missing).
    ''' </summary>
    Private Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String, ByRef after As Integer) As Integer
        Dim insection As Boolean = False
        after = -1
        For i As Integer = 0 To lines.Count - 1
            If lines(i).StartsWith("[") Then
                insection = String.Equals(lines(i).Trim(), "[" & section & "]", StringComparison.OrdinalIgnoreCase)
                If insection Then after = i + 1
            ElseIf insection Then
                after = i + 1
                If lines(i).StartsWith(key & "=", StringComparison.OrdinalIgnoreCase) Then Return i
            End If
        Next
        Return -1
    End Function

    Public Function GetString(ByVal section As String, ByVal key As String, ByVal def As String) As String
        Dim lines As List(Of String) = ReadLines()
        Dim after As Integer
        Dim i As Integer = FindKey(lines, section, key, after)
        If i < 0 Then Return def
        Return lines(i).Substring(key.Length + 1)
    End Function

    Public Sub WriteString(ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines As List(Of String) = ReadLines()
        Dim after As Integer
        Dim i As Integer = FindKey(lines, section, key, after)
        If i >= 0 Then
            lines(i) = key & "=" & value
        ElseIf after >= 0 Then
            lines.Insert(after, key & "=" & value)
        Else
            lines.Add("[" & section & "]")
            lines.Add(key & "=" & value)
        End If
        File.WriteAllLines(path, lines)
    End Sub
End Class
