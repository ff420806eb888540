' Stand-in for kernel32's GetPrivateProfileString and WritePrivateProfileString (not to be had
' here): reads and writes the keys of an INI file such as an Internet Shortcut (.url) file.
Imports System.IO
Imports System.Text

Public Module ProfileStrings

    ''' <summary>
    ''' A null section or key yields the default here; Windows instead returns the section or key
    ''' names.
    ''' </summary>
    Public Function GetPrivateProfileString(ByVal section As String, ByVal key As String, ByVal sdefault As String, ByVal retVal As StringBuilder, ByVal size As UInteger, ByVal filePath As String) As Integer
        Dim value As String = sdefault
        If File.Exists(filePath) Then
            Dim current As String = ""
            For Each line As String In File.ReadAllLines(filePath)
                Dim t As String = line.Trim()
                If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                    current = t.Substring(1, t.Length - 2)
                ElseIf String.Equals(current, section, StringComparison.OrdinalIgnoreCase) AndAlso t.Contains("=") Then
                    If String.Equals(t.Substring(0, t.IndexOf("=")).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                        value = t.Substring(t.IndexOf("=") + 1).Trim()
                        Exit For
                    End If
                End If
            Next
        End If
        If size > 0 AndAlso value.Length > size - 1 Then value = value.Substring(0, CInt(size) - 1)
        retVal.Length = 0
        retVal.Append(value)
        Return value.Length
    End Function

    ''' <summary>
    ''' A null key or value is written as text here; Windows instead deletes the section or key.
    ''' </summary>
    Public Function WritePrivateProfileString(ByVal section As String, ByVal key As String, ByVal value As String, ByVal filePath As String) As Boolean
        Dim lines As New List(Of String)
        If File.Exists(filePath) Then lines.AddRange(File.ReadAllLines(filePath))
        Dim current As String = ""
        Dim sectionEnd As Integer = -1
        For i As Integer = 0 To lines.Count - 1
            Dim t As String = lines(i).Trim()
            If t.StartsWith("[") AndAlso t.EndsWith("]") Then
                current = t.Substring(1, t.Length - 2)
            ElseIf String.Equals(current, section, StringComparison.OrdinalIgnoreCase) Then
                If t.Contains("=") AndAlso String.Equals(t.Substring(0, t.IndexOf("=")).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    lines(i) = key & "=" & value
                    File.WriteAllLines(filePath, lines)
                    Return True
                End If
            End If
            If String.Equals(current, section, StringComparison.OrdinalIgnoreCase) Then sectionEnd = i
        Next
        If sectionEnd < 0 Then
            lines.Add("[" & section & "]")
            sectionEnd = lines.Count - 1
        End If
        lines.Insert(sectionEnd + 1, key & "=" & value)
        File.WriteAllLines(filePath, lines)
        Return True
    End Function

End Module
