''' <summary>
''' Tests folder synchronization in a temporary root. The source holds a.txt and sub\b.txt, and the
''' destination holds extra.txt and old\y.txt, which the source lacks. Tree lists relative paths
''' sorted, so equal trees mean the destination mirrors the source, extra entries included. Activity
''' reads the CopiedFiles list: the first Start lists sub\b.txt's then a.txt's source paths and
''' "Synchronize Done!", and a second Start lists only the done line, so unchanged files are not
''' copied again. Start without a source gives one prompt and changes nothing. The browse test
''' reaches the picker through the dialog window's private "owner" field by reflection. It sets
''' SelectedPath and DialogResult OK, which closes the modal window, and the chosen path must appear
''' in SourceBox.
''' </summary>
Public Class SyncTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly source As String = Path.Combine(root, "source")
    Private ReadOnly des As String = Path.Combine(root, "des")
    Private ReadOnly sync As PribeNia.frmSytazaSync = PribeNia.My.MyProject.Forms.frmSytazaSync

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(source, "sub"))
        File.WriteAllText(Path.Combine(source, "a.txt"), "a")
        File.WriteAllText(Path.Combine(source, "sub", "b.txt"), "b")
        Directory.CreateDirectory(Path.Combine(des, "old"))
        File.WriteAllText(Path.Combine(des, "extra.txt"), "x")
        File.WriteAllText(Path.Combine(des, "old", "y.txt"), "y")
        sync.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        sync.Dispose()
        Directory.Delete(root, True)
    End Sub

    Private Function Tree(ByVal folder As String) As List(Of String)
        Dim entries As New List(Of String)
        For Each entry As String In Directory.GetFileSystemEntries(folder, "*", SearchOption.AllDirectories)
            entries.Add(entry.Substring(folder.Length))
        Next
        entries.Sort()
        Return entries
    End Function

    Private Function Activity() As List(Of String)
        Dim lines As New List(Of String)
        For Each line As String In sync.CopiedFiles.Items
            lines.Add(line)
        Next
        Return lines
    End Function

    <Fact>
    Public Sub StartMirrorsTheSourceAndASecondRunCopiesNothing()
        sync.SourceBox.Text = source
        sync.DesBox.Text = des
        Assert.Empty(Dialogs.Run(AddressOf sync.Start.PerformClick))
        Assert.Equal(Tree(source), Tree(des))
        Assert.Equal({Path.Combine(source, "sub", "b.txt"), Path.Combine(source, "a.txt"), "Synchronize Done!"}, Activity())

        Assert.Empty(Dialogs.Run(AddressOf sync.Start.PerformClick))
        Assert.Equal({"Synchronize Done!"}, Activity())
    End Sub

    <Fact>
    Public Sub StartWithoutASourceAsksForItAndChangesNothing()
        sync.DesBox.Text = des
        Dim before As List(Of String) = Tree(des)
        Assert.Equal({"Select Source Folder."}, Dialogs.Run(AddressOf sync.Start.PerformClick))
        Assert.Equal(before, Tree(des))
        Assert.Empty(Activity())
    End Sub

    <Fact>
    Public Sub BrowsePutsTheChosenFolderInTheBox()
        ' Picks the folder as a person would: the dialog's selection, then OK.
        Dim choose As Action(Of Form) =
            Sub(dialog)
                Dim picker As FolderBrowserDialog = dialog.GetType().GetField("owner", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(dialog)
                picker.SelectedPath = source
                dialog.DialogResult = DialogResult.OK
            End Sub
        Assert.Empty(Dialogs.Run(AddressOf sync.SourceBrowse.PerformClick, choose))
        Assert.Equal(source, sync.SourceBox.Text)
    End Sub
End Class
