' Stand-in for kernel32's GetPrivateProfileString and WritePrivateProfileString, which are not to
' be had off Windows: a small INI reader and writer doing what those calls do for INIAccess.
' Section and key names match whatever their case, "\" separates folders, and a file whose name
' differs only in case is the same file.
Imports System.IO

Module Kernel32

    ''' <summary>
    ''' Puts the key's value, or lpDefault when the file, section or key is missing, into
    ''' lpReturnedString, cut to nSize - 1 characters, and returns its length.
    ''' </summary>
    Public Function GetPrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByRef lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim lines As List(Of String) = ReadProfile(lpFileName)
        Dim i As Integer = FindKey(lines, lpApplicationName, lpKeyName)
        Dim value As String = lpDefault
        If i >= 0 Then value = lines(i).Substring(lines(i).IndexOf("="c) + 1).Trim()
        If value.Length > nSize - 1 Then value = value.Substring(0, nSize - 1)
        lpReturnedString = value
        Return value.Length
    End Function

    ''' <summary>
    ''' Adds or replaces one key and keeps every other line, creating the file and the section as
    ''' needed. Returns 0 when the file can't be written.
    ''' </summary>
    Public Function WritePrivateProfileString(ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer
        Dim lines As List(Of String) = ReadProfile(lpFileName)
        Dim entry As String = lpKeyName & "=" & lpString
        Dim i As Integer = FindKey(lines, lpApplicationName, lpKeyName)
        If i >= 0 Then
            lines(i) = entry
        Else
            Dim s As Integer = FindSection(lines, lpApplicationName, 0)
            If s < 0 Then
                lines.Add("[" & lpApplicationName & "]")
                lines.Add(entry)
            Else
                ' The new key goes after the section's last line that is not blank.
                Dim e As Integer = s + 1
                While e < lines.Count AndAlso Not lines(e).TrimStart().StartsWith("[")
                    e += 1
                End While
                While e > s + 1 AndAlso lines(e - 1).Trim() = ""
                    e -= 1
                End While
                lines.Insert(e, entry)
            End If
        End If
        Try
            File.WriteAllLines(ProfilePath(lpFileName), lines)
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    Private Function ProfilePath(ByVal lpFileName As String) As String
        Dim p As String = lpFileName.Replace("\"c, Path.DirectorySeparatorChar)
        Dim dir As String = Path.GetDirectoryName(p)
        If Not File.Exists(p) AndAlso Directory.Exists(dir) Then
            For Each f As String In Directory.GetFiles(dir)
                If String.Equals(Path.GetFileName(f), Path.GetFileName(p), StringComparison.OrdinalIgnoreCase) Then Return f
            Next
        End If
        Return p
    End Function

    Private Function ReadProfile(ByVal lpFileName As String) As List(Of String)
        Dim p As String = ProfilePath(lpFileName)
        If File.Exists(p) Then Return New List(Of String)(File.ReadAllLines(p))
        Return New List(Of String)
    End Function

    ' The index of the section's header at or after start, or -1.
    Private Function FindSection(ByVal lines As List(Of String), ByVal section As String, ByVal start As Integer) As Integer
        For i As Integer = start To lines.Count - 1
            Dim t As String = lines(i).Trim()
            If t.StartsWith("[") AndAlso t.EndsWith("]") AndAlso String.Equals(t.Substring(1, t.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase) Then Return i
        Next
        Return -1
    End Function

    ' The index of the key's line in the first section of that name that holds it, or -1.
    Private Function FindKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String) As Integer
        Dim s As Integer = FindSection(lines, section, 0)
        While s >= 0
            For i As Integer = s + 1 To lines.Count - 1
                Dim t As String = lines(i).Trim()
                If t.StartsWith("[") Then Exit For
                If Not t.StartsWith(";") AndAlso t.Contains("=") AndAlso String.Equals(t.Substring(0, t.IndexOf("="c)).Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            s = FindSection(lines, section, s + 1)
        End While
        Return -1
    End Function

End Module
