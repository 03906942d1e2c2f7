Imports Microsoft.Win32

Friend Module RegistryCleanup
    ' Puts a registry value back as it was before a test (Nothing: absent), and removes the keys
    ' that the test left empty.
    Public Sub Restore(ByVal root As RegistryKey, ByVal subKey As String, ByVal name As String, ByVal value As Object)
        Using key As RegistryKey = root.CreateSubKey(subKey)
            If value IsNot Nothing Then
                key.SetValue(name, value)
                Exit Sub
            End If
            key.DeleteValue(name, False)
        End Using
        Do While subKey <> ""
            Using key As RegistryKey = root.OpenSubKey(subKey)
                If key.ValueCount > 0 OrElse key.SubKeyCount > 0 Then Exit Sub
            End Using
            root.DeleteSubKey(subKey)
            subKey = subKey.Substring(0, Math.Max(0, subKey.LastIndexOf("\"c)))
        Loop
    End Sub
End Module
