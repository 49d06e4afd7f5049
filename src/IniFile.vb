''' <summary>
''' The program's settings file: Launcher.ini in the folder given, read and written as plain text
''' with the same encoding as the keybinds files. Section and key names match whatever their case.
''' </summary>
Public Module IniFile
    Private Const IniName As String = "\Launcher.ini"
    ''' <summary>
    ''' Returns the value of key under [section], or absentValue ("" unless given) when the file,
    ''' the section or the key is absent.
    ''' </summary>
    Public Function readIni(ByVal folder As String, ByVal section As String, ByVal key As String, Optional ByVal absentValue As String = "") As String
        Dim lines As List(Of String) = iniLines(folder)
        Dim keyAt As Integer = findKey(lines, section, key, Nothing)
        If keyAt = -1 Then Return absentValue
        Return lines(keyAt).Substring(lines(keyAt).IndexOf("=") + 1).Trim
    End Function
    ''' <summary>
    ''' Sets key=value under [section], replacing the key's old value, or adding the key at the end
    ''' of its section, or the section at the end of the file; every other line stays as it was.
    ''' </summary>
    Public Sub writeIni(ByVal folder As String, ByVal section As String, ByVal key As String, ByVal value As String)
        Dim lines As List(Of String) = iniLines(folder)
        Dim insertAt As Integer
        Dim keyAt As Integer = findKey(lines, section, key, insertAt)
        If keyAt <> -1 Then
            lines(keyAt) = key + "=" + value
        ElseIf insertAt <> -1 Then
            lines.Insert(insertAt, key + "=" + value)
        Else
            lines.Add("[" + section + "]")
            lines.Add(key + "=" + value)
        End If
        IO.File.WriteAllLines(folder + IniName, lines, System.Text.Encoding.Default)
    End Sub
    Private Function iniLines(ByVal folder As String) As List(Of String)
        Dim lines As New List(Of String)
        If IO.File.Exists(folder + IniName) Then lines.AddRange(IO.File.ReadAllLines(folder + IniName, System.Text.Encoding.Default))
        Return lines
    End Function
    ''' <summary>
    ''' Returns the index of key's line under [section], or -1. insertAt gets the index after the
    ''' section's last entry, or -1 when the section is absent.
    ''' </summary>
    Private Function findKey(ByVal lines As List(Of String), ByVal section As String, ByVal key As String, ByRef insertAt As Integer) As Integer
        Dim inSection As Boolean = False
        insertAt = -1
        For i As Integer = 0 To lines.Count - 1
            Dim textLine As String = lines(i).Trim
            If textLine.StartsWith("[") Then
                inSection = String.Equals(textLine, "[" + section + "]", StringComparison.OrdinalIgnoreCase)
                If inSection Then insertAt = i + 1
            ElseIf inSection And textLine <> "" Then
                If String.Equals(textLine.Split("="c)(0).Trim, key, StringComparison.OrdinalIgnoreCase) Then Return i
                insertAt = i + 1
            End If
        Next
        Return -1
    End Function
End Module
