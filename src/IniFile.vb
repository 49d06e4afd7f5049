''' <summary>
''' The program's settings file: Launcher.ini in the folder given, read and written as plain text
''' with the same encoding as the keybinds files.
''' </summary>
Public Module IniFile
    ''' <summary>
    ''' Sets key=value under [section], replacing the key's old value, or adding the key at the end
    ''' of its section, or the section at the end of the file; every other line stays as it was.
    ''' Section and key names match whatever their case.
    ''' </summary>
    Public Sub writeIni(ByVal folder As String, ByVal section As String, ByVal key As String, ByVal value As String)
        Dim file As String = folder + "\Launcher.ini"
        Dim lines As New List(Of String)
        If IO.File.Exists(file) Then lines.AddRange(IO.File.ReadAllLines(file, System.Text.Encoding.Default))
        Dim inSection As Boolean = False
        Dim insertAt As Integer = -1
        For i As Integer = 0 To lines.Count - 1
            Dim textLine As String = lines(i).Trim
            If textLine.StartsWith("[") Then
                inSection = String.Equals(textLine, "[" + section + "]", StringComparison.OrdinalIgnoreCase)
                If inSection Then insertAt = i + 1
            ElseIf inSection And textLine <> "" Then
                If String.Equals(textLine.Split("="c)(0).Trim, key, StringComparison.OrdinalIgnoreCase) Then
                    insertAt = i
                    lines.RemoveAt(i)
                    Exit For
                End If
                insertAt = i + 1
            End If
        Next
        If insertAt = -1 Then
            lines.Add("[" + section + "]")
            insertAt = lines.Count
        End If
        lines.Insert(insertAt, key + "=" + value)
        IO.File.WriteAllLines(file, lines, System.Text.Encoding.Default)
    End Sub
End Module
