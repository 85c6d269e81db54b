' Stand-in for Windows' registry editor, RegEdit.exe, which is a host program and not to be had here.
' "RegEdit.exe /s file.reg" merges the file into the registry through Microsoft.Win32.Registry, without
' asking: [KEY] creates a key, [-KEY] deletes its tree, @="..." and "name"="..." set string values.
Module RegEdit

    Sub Main(ByVal args() As String)
        Dim path As String = args(args.Length - 1)
        Dim key As RegistryKey = Nothing
        For Each line As String In File.ReadAllLines(path)
            line = line.Trim()
            If line.StartsWith("[") Then
                If key IsNot Nothing Then key.Close()
                key = Nothing
                Dim name As String = line.Trim("["c, "]"c)
                Dim hive As RegistryKey = Nothing
                Select Case name.TrimStart("-"c).Split("\"c)(0)
                    Case "HKEY_CLASSES_ROOT" : hive = Registry.ClassesRoot
                    Case "HKEY_CURRENT_USER" : hive = Registry.CurrentUser
                End Select
                Dim subKey As String = name.Substring(name.IndexOf("\"c) + 1)
                If hive IsNot Nothing AndAlso name.StartsWith("-") Then
                    hive.DeleteSubKeyTree(subKey, False)
                ElseIf hive IsNot Nothing Then
                    key = hive.CreateSubKey(subKey)
                End If
            ElseIf key IsNot Nothing Then
                Dim value As Match = Regex.Match(line, "^(?:@|""((?:[^""\\]|\\.)*)"")=""((?:[^""\\]|\\.)*)""$")
                If value.Success Then key.SetValue(Unescape(value.Groups(1).Value), Unescape(value.Groups(2).Value))
            End If
        Next
        If key IsNot Nothing Then key.Close()
    End Sub

    Private Function Unescape(ByVal text As String) As String
        Return Regex.Replace(text, "\\(.)", "$1")
    End Function
End Module
