' Each test gets its own temporary folder holding note.txt, and the Lock form is shown with that
' folder and the password "pw" filled in. Clicks run through Dialogs, so messages are collected
' instead of waiting. Dispose removes whichever folder name is left and the stored value.
Imports Microsoft.Win32

Public Class LockTests
    Implements IDisposable

    Const LOCKS As String = "SOFTWARE\Sytaza\Lock"
    Const CLSID As String = ".{21EC2020-3AEA-1069-A2DD-08002B30309D}"
    ''' <summary>
    ''' A random name gives each test its own folder and its own registry value, since values are
    ''' named by path.
    ''' </summary>
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private ReadOnly note As String = Path.Combine(folder, "note.txt")
    Private ReadOnly lock As PribeNia.frmSytazaLock = PribeNia.My.MyProject.Forms.frmSytazaLock

    Public Sub New()
        Directory.CreateDirectory(folder)
        File.WriteAllText(note, "kept")
        lock.Show()
        lock.txtFolder.Text = folder
        lock.txtPwd.Text = "pw"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        lock.Dispose()
        ' Either name can remain, depending on where a test stopped.
        For Each left As String In {folder, folder & CLSID}
            If Directory.Exists(left) Then Directory.Delete(left, True)
        Next
        Restore(Registry.CurrentUser, LOCKS, folder, Nothing)
    End Sub

    Private Function Stored() As Object
        Return Registry.GetValue("HKEY_CURRENT_USER\" & LOCKS, folder, Nothing)
    End Function

    <Fact>
    Public Sub LockThenUnlockGivesTheFolderBack()
        Assert.Empty(Dialogs.Run(AddressOf lock.btnLock.PerformClick))
        Assert.Equal("Locked", lock.lblStatus.Text)
        Assert.False(Directory.Exists(folder))
        Assert.Equal("pw", Stored())

        Assert.Empty(Dialogs.Run(AddressOf lock.btnUnlock.PerformClick))
        Assert.Equal("Unlocked", lock.lblStatus.Text)
        Assert.Equal("kept", File.ReadAllText(note))
        Assert.Null(Stored())
    End Sub

    <Fact>
    Public Sub WrongPasswordLeavesTheFolderLocked()
        Dialogs.Run(AddressOf lock.btnLock.PerformClick)
        lock.txtPwd.Text = "guess"
        ' After a lock, a wrong password gives one message and touches neither the renamed folder
        ' nor the stored "pw".
        Assert.Equal({"Wrong password!!!"}, Dialogs.Run(AddressOf lock.btnUnlock.PerformClick))
        Assert.True(Directory.Exists(folder & CLSID))
        Assert.False(Directory.Exists(folder))
        Assert.Equal("pw", Stored())
    End Sub

    <Fact>
    Public Sub EmptyPasswordLocksNothing()
        ' An empty password stops at InputOK, so the folder keeps its name and nothing is stored.
        lock.txtPwd.Text = ""
        Assert.Equal({"Enter Password."}, Dialogs.Run(AddressOf lock.btnLock.PerformClick))
        Assert.True(File.Exists(note))
        Assert.Null(Stored())
    End Sub
End Class
