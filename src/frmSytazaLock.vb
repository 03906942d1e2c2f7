' Hides a folder behind a password. Lock appends the Control Panel class id to the folder's name
' and stores the password in HKEY_CURRENT_USER under a value named by the folder path. Unlock
' checks the entered password against that value, renames the folder back and deletes the value.
' Both first pass InputOK, which needs a folder and a password. Rename or registry failures are
' shown with the error number and description.
Imports System.IO
Imports Microsoft.Win32

Public Class frmSytazaLock
    ' The Control Panel class id: Windows Explorer opens the Control Panel instead of a folder with this ending.
    Const strClsid As String = ".{21EC2020-3AEA-1069-A2DD-08002B30309D}"
    ' Each locked folder's password, in a value named by the folder's path.
    Const strLocate As String = "SOFTWARE\Sytaza\Lock"

    Private Sub btnLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLock.Click
        ' The value name is the path text exactly as typed, so Unlock must be given the same text
        ' that Lock was given.
        If Not InputOK() Then Exit Sub
        Try
            ' The rename comes first, so if it throws, no password is stored for a folder that was
            ' never locked.
            Directory.Move(txtFolder.Text, txtFolder.Text & strClsid)
            Dim MAIN_KEY As RegistryKey = Registry.CurrentUser.CreateSubKey(strLocate)
            MAIN_KEY.SetValue(txtFolder.Text, txtPwd.Text)
            MAIN_KEY.Close()
            lblStatus.Text = "Locked"
        Catch ex As Exception
            MsgBox("Error No " & Err.Number & ":" & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnUnlock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnlock.Click
        If Not InputOK() Then Exit Sub
        ' A folder that is not locked has no stored password, so it never matches.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\" & strLocate, txtFolder.Text, Nothing) <> txtPwd.Text Then
            MsgBox("Wrong password!!!")
            txtPwd.Focus()
            Exit Sub
        End If
        Try
            ' The folder is renamed back before its value is deleted, so a failed move keeps the
            ' password and Unlock can be tried again.
            Directory.Move(txtFolder.Text & strClsid, txtFolder.Text)
            Dim MAIN_KEY As RegistryKey = Registry.CurrentUser.OpenSubKey(strLocate, True)
            MAIN_KEY.DeleteValue(txtFolder.Text)
            MAIN_KEY.Close()
            lblStatus.Text = "Unlocked"
        Catch ex As Exception
            MsgBox("Error No " & Err.Number & ":" & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' The folder is checked before the password, so with both empty only "Select Folder." is
    ''' shown.
    ''' </summary>
    Private Function InputOK() As Boolean
        If txtFolder.Text = "" Then
            MsgBox("Select Folder.")
            txtFolder.Focus()
            Return False
        ElseIf txtPwd.Text = "" Then
            MsgBox("Enter Password.")
            txtPwd.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        Cursor = Cursors.WaitCursor
        ' A cancelled picker returns "", which empties the box, so the next Lock or Unlock asks
        ' for a folder again.
        txtFolder.Text = modBrowseForFolder.BrowseForFolder(Me.Handle.ToInt32(), "", modBrowseForFolder.BrowseForFolderFlags.BIF_RETURNONLYFSDIRS)
        Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
