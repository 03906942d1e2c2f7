' Mirrors a source folder into a destination folder from a form: Start_Click validates the two
' folder boxes, stores both roots and their lengths in fields, then runs DirSync before DelDes and
' DelFile. DirSync walks the source tree, creating missing destination folders and copying files
' that are absent or whose last write times differ. DelDes and DelFile then walk the destination
' and delete folders and files with no counterpart in the source. Paths are matched by stripping
' each root's length off a full path and prefixing the other root.
Imports System.IO
Imports System.Windows.Forms.Form


Public Class frmSytazaSync
    ''' <summary>
    ''' Source and SourceLen are set in Start_Click before any recursion; every recursive call reads
    ''' them to turn full paths into relative ones.
    ''' </summary>
    Public Source As String
    Public SourceLen As Integer
    Public Des As String
    Public Deslen As Integer

    Private Sub frmSytazaSync_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' All work runs synchronously on the UI thread, so the form stays busy until the whole pass
    ''' ends.
    ''' </summary>
    Private Sub Start_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start.Click
        If SourceBox.Text = "" Then
            MsgBox("Select Source Folder.")
            SourceBox.Focus()
            Exit Sub
        ElseIf DesBox.Text = "" Then
            MsgBox("Select Destination Folder.")
            DesBox.Focus()
            Exit Sub
        End If
        Try

            If SourceBox.ToString.EndsWith("\") Then SourceBox.ToString.TrimEnd("\")
            If DesBox.ToString.EndsWith("\") Then DesBox.ToString.TrimEnd("\")
            Source = SourceBox.Text
            SourceLen = Source.Length
            Des = DesBox.Text
            Deslen = Des.Length
            CopiedFiles.Items.Clear()
            ' Copying runs first, so the deletion passes only remove what is absent from the
            ' source.
            DirSync(Source)
            ' Exceptions thrown in DirSync or DelDes skip the remaining steps and show the failure
            ' message here.
            DelDes(Des)
            ' DelDes only cleans subfolders, so this call handles files directly in the
            ' destination root.
            DelFile(Des)
            CopiedFiles.Items.Add("Synchronize Done!")
        Catch ex As Exception
            MsgBox("Synchronize failed!!!")
        End Try
    End Sub
    ''' <summary>
    ''' Recurses depth-first: a folder missing from the source is emptied of subfolders and files
    ''' before Directory.Delete, which needs an empty folder.
    ''' </summary>
    Private Function DelDes(ByVal DesDir As String)
        Dim dirs As Array
        If Directory.Exists(DesDir) Then
            dirs = Directory.GetDirectories(DesDir)
            For Each dir As String In dirs
                If dir > " " Then
                    ' With Des "D:\B" (Deslen 4), "D:\B\sub" becomes "\sub", checked against
                    ' Source & "\sub".
                    dir = dir.Remove(0, Deslen)
                    If Directory.Exists(Source & dir) = False Then
                        DelDes(Des & dir)
                        DelFile(Des & dir)
                        Directory.Delete(Des & dir)
                    Else
                        DelDes(Des & dir)
                        DelFile(Des & dir)
                    End If
                End If
            Next
        End If
    End Function
    ''' <summary>
    ''' An exception stops the rest of this folder's files, but the message box swallows it, so the
    ''' caller continues.
    ''' </summary>
    Private Function DelFile(ByVal DelDir As String)
        Try
            Dim fls As Array = Directory.GetFiles(DelDir)
            For Each fl As String In fls
                If Not IO.File.Exists(Source & fl.Remove(0, Deslen)) Then
                    ' Clearing attributes first keeps a read-only file from blocking the delete.
                    IO.File.SetAttributes(fl, IO.FileAttributes.Normal)
                    IO.File.Delete(fl)
                End If
            Next
        Catch ex As Exception
            MsgBox("Synchronize failed!!!")
        End Try
    End Function
    Private Function DirSync(ByVal SyncSource As String)
        Dim dirs As Array
        Dim fls As Array
        Dim dir As String
        Dim fl As String
        If Directory.Exists(SyncSource) Then
            dirs = Directory.GetDirectories(SyncSource)
            For Each dir In dirs
                If dir > " " Then
                    ' With Source "C:\A" (SourceLen 4), "C:\A\sub" becomes "\sub", giving
                    ' destination "D:\B\sub".
                    dir = dir.Remove(0, SourceLen) 'Remove part
                    If Not Directory.Exists(Des & dir) Then Directory.CreateDirectory(Des & dir)
                    DirSync(Source & dir)
                End If
            Next
        End If
        fls = Directory.GetFiles(SyncSource)
        For Each fl In fls
            If IO.File.Exists(fl) Then
                If IO.File.Exists(fl) Then
                    If IO.File.Exists(Des & fl.Remove(0, SourceLen)) Then
                        If IO.File.GetLastWriteTime(fl) <> IO.File.GetLastWriteTime(Des & fl.Remove(0, SourceLen)) Then
                            Me.Refresh()
                            ' An existing destination file whose time differs is overwritten.
                            IO.File.Copy(fl, Des & fl.Remove(0, SourceLen), True)
                            CopiedFiles.Items.Add(fl)
                            CopiedFiles.Refresh()
                            ' Repaints are forced because the loop blocks the message pump, and
                            ' the list would otherwise not show progress.
                            Me.Refresh()
                        End If
                    Else
                        Me.Refresh()
                        ' No overwrite flag is needed here because the destination file was just
                        ' found to be absent.
                        IO.File.Copy(fl, Des & fl.Remove(0, SourceLen))
                        CopiedFiles.Items.Add(fl)
                        CopiedFiles.Refresh()
                        Me.Refresh()
                    End If
                End If
            End If
        Next
    End Function

    Private Sub SourceBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SourceBrowse.Click
        Cursor = Cursors.WaitCursor
        ' The returned path replaces the box text.
        SourceBox.Text = modBrowseForFolder.BrowseForFolder(Me.Handle.ToInt32(), "", modBrowseForFolder.BrowseForFolderFlags.BIF_RETURNONLYFSDIRS)
        Cursor = Cursors.Default
    End Sub
    Private Sub DesBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DesBrowse.Click
        Cursor = Cursors.WaitCursor
        DesBox.Text = modBrowseForFolder.BrowseForFolder(Me.Handle.ToInt32(), "", modBrowseForFolder.BrowseForFolderFlags.BIF_RETURNONLYFSDIRS)
        Cursor = Cursors.Default
    End Sub

    Private Sub OpenFileDialog_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog.FileOk
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Under Mono only closing re-enables the window beneath a modal form; Dispose alone leaves it disabled.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
