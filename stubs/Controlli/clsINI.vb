' Stand-in for the maker's INI helper (Controlli.clsINI), which can't be had: reads and writes
' INI text files made of [section] headers and key=value lines.
Public Class clsINI

    ''' <summary>
    ''' The value of key in section, or def when the file, the section or the key is missing.
    ''' </summary>
    Public Shared Function INI_LEGGI(ByVal file As String, ByVal section As String, ByVal key As String, ByVal def As String) As String
        If Not System.IO.File.Exists(file) Then Return def
        Dim inSection As Boolean = False
        For Each line As String In System.IO.File.ReadAllLines(file)
            Dim t As String = line.Trim()
            If Header(t) IsNot Nothing Then
                inSection = Same(Header(t), section)
            ElseIf inSection AndAlso Same(KeyOf(t), key) Then
                Return t.Substring(t.IndexOf("=") + 1).Trim()
            End If
        Next
        Return def
    End Function

    ''' <summary>
    ''' Replaces the value of key in section, or adds the key (and the section) when missing. The
    ''' file and its folder are created when they don't exist.
    ''' </summary>
    Public Shared Sub INI_SCRIVI(ByVal file As String, ByVal section As String, ByVal key As String, ByVal value As String)
        Dim folder As String = Path.GetDirectoryName(Path.GetFullPath(file))
        Directory.CreateDirectory(folder)
        Dim lines As New List(Of String)
        If System.IO.File.Exists(file) Then lines.AddRange(System.IO.File.ReadAllLines(file))
        Dim sectionAt As Integer = -1
        Dim insertAt As Integer = -1
        For i As Integer = 0 To lines.Count - 1
            Dim t As String = lines(i).Trim()
            If Header(t) IsNot Nothing Then
                If sectionAt >= 0 Then Exit For
                If Same(Header(t), section) Then
                    sectionAt = i
                    insertAt = i + 1
                End If
            ElseIf sectionAt >= 0 AndAlso KeyOf(t) IsNot Nothing Then
                If Same(KeyOf(t), key) Then
                    lines(i) = key & "=" & value
                    System.IO.File.WriteAllLines(file, lines)
                    Return
                End If
                insertAt = i + 1
            End If
        Next
        If sectionAt < 0 Then
            lines.Add("[" & section & "]")
            insertAt = lines.Count
        End If
        lines.Insert(insertAt, key & "=" & value)
        System.IO.File.WriteAllLines(file, lines)
    End Sub

    ''' <summary>The section a trimmed [section] line names, or Nothing.</summary>
    Private Shared Function Header(ByVal t As String) As String
        Return If(t.StartsWith("[") AndAlso t.EndsWith("]"), t.Substring(1, t.Length - 2).Trim(), Nothing)
    End Function

    ''' <summary>The key of a trimmed key=value line, or Nothing.</summary>
    Private Shared Function KeyOf(ByVal t As String) As String
        Return If(t.Contains("="), t.Substring(0, t.IndexOf("=")).Trim(), Nothing)
    End Function

    Private Shared Function Same(ByVal a As String, ByVal b As String) As Boolean
        Return String.Equals(a, b, StringComparison.OrdinalIgnoreCase)
    End Function

End Class
