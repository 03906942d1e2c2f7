Module modBrowseForFolder
    Public Enum BrowseForFolderFlags
        BIF_RETURNONLYFSDIRS = 1
    End Enum

    ' Shows the folder picker owned by the window hwnd; returns the chosen path, or "" when cancelled.
    Public Function BrowseForFolder(ByVal hwnd As Integer, ByVal prompt As String, ByVal flags As BrowseForFolderFlags) As String
        Using dlg As New FolderBrowserDialog
            dlg.Description = prompt
            If dlg.ShowDialog(Control.FromHandle(New IntPtr(hwnd))) = DialogResult.OK Then Return dlg.SelectedPath
        End Using
        Return ""
    End Function
End Module
