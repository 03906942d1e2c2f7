' Tests Flash Lock through its default form instance. Each test starts with USB storage enabled
' and the password "secret", clicks OK and answers the password windows through Dialogs. It then
' checks the messages, the USBSTOR Start value and the form's status, and Dispose puts both
' registry values back.
Imports Microsoft.Win32

Public Class FlashTests
    Implements IDisposable

    Const USBSTOR As String = "System\CurrentControlSet\Services\USBSTOR"
    Const FLASH As String = "SOFTWARE\Sytaza\Flash"
    ''' <summary>
    ''' Field initializers run before the constructor body, so these capture the values before New
    ''' overwrites them; an absent value is kept as Nothing, which Restore turns back into absence.
    ''' </summary>
    Private ReadOnly oldStart As Object = Registry.LocalMachine.CreateSubKey(USBSTOR).GetValue("Start")
    Private ReadOnly oldLog As Object = Registry.CurrentUser.CreateSubKey(FLASH).GetValue("Log")

    Public Sub New()
        ' Any value but 4 makes Load show Enabled and select radDisable, so OK asks to disable; 3
        ' is also what enabling writes back.
        Registry.LocalMachine.CreateSubKey(USBSTOR).SetValue("Start", 3)
        ' Log holds the Flash password; the change test reads the new password from here.
        Registry.CurrentUser.CreateSubKey(FLASH).SetValue("Log", "secret")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the default instance makes the next My.Forms access build a new form whose
        ' Load reads the registry again.
        PribeNia.My.MyProject.Forms.frmSytazaFlash.Dispose()
        Restore(Registry.LocalMachine, USBSTOR, "Start", oldStart)
        Restore(Registry.CurrentUser, FLASH, "Log", oldLog)
    End Sub

    Private Function Start() As Object
        Return Registry.LocalMachine.OpenSubKey(USBSTOR).GetValue("Start")
    End Function

    ' Opens Flash Lock as frmMain does and clicks its OK; the password window then gets the answers.
    Private Function ClickOK(ByVal ParamArray answers As Action(Of Form)()) As List(Of String)
        Dim flash As PribeNia.frmSytazaFlash = PribeNia.My.MyProject.Forms.frmSytazaFlash
        flash.Show()
        ' The click runs inside Dialogs.Run, so the modal window opened by btnOK takes the answers
        ' in order and the MsgBox texts come back in the order shown.
        Return Dialogs.Run(AddressOf flash.btnOK.PerformClick, answers)
    End Function

    Private Function Password(ByVal text As String) As Action(Of Form)
        Return Sub(f)
                   Dim pwd As PribeNia.frmFlashPwd = f
                   pwd.txtPwd.Text = text
                   pwd.btnOK.PerformClick()
               End Sub
    End Function

    <Fact>
    Public Sub RightPasswordDisablesThenEnablesUsbStorage()
        Dim flash As PribeNia.frmSytazaFlash = PribeNia.My.MyProject.Forms.frmSytazaFlash
        ' Start 3 left radDisable selected, so the right password disables: Start becomes 4, the
        ' label and option follow, and the form is enabled again after the modal window closes.
        Assert.Equal({"USB port has been disabled. Remove any flash drive if any."}, ClickOK(Password("secret")))
        Assert.Equal(4, Start())
        Assert.Equal("Disabled", flash.lblStatus.Text)
        Assert.True(flash.radEnable.Checked)
        Assert.True(flash.Enabled)

        ' Opened anew, the form reads the state back from the registry.
        flash.Dispose()
        flash = PribeNia.My.MyProject.Forms.frmSytazaFlash
        Assert.Equal({"USB has been enabled. Re-plug the flash drive if any."}, ClickOK(Password("secret")))
        Assert.Equal(3, Start())
        Assert.Equal("Enabled", flash.lblStatus.Text)
        Assert.True(flash.radDisable.Checked)
    End Sub

    <Fact>
    Public Sub WrongPasswordChangesNothing()
        Assert.Equal({"Wrong password!!!"}, ClickOK(Password("guess")))
        Assert.Equal(3, Start())
        Assert.Equal("Enabled", PribeNia.My.MyProject.Forms.frmSytazaFlash.lblStatus.Text)
    End Sub

    <Fact>
    Public Sub ChangedPasswordIsTheOneThatOpensTheLock()
        Dim change As Func(Of String, String, String, Action(Of Form)) =
            Function(current, newPwd, again) Sub(f)
                                                 Dim form As PribeNia.frmFlashPwdChange = f
                                                 form.txtPwdCurr.Text = current
                                                 form.txtPwdNew.Text = newPwd
                                                 form.txtPwdRe.Text = again
                                                 form.btnOK.PerformClick()
                                             End Sub
        ' Whichever window is on top takes the next answer: the first presses Change, the three
        ' change answers give the mismatch, wrong-current and success messages, then "secret"
        ' fails at the password window and "new" disables USB.
        Dim messages As List(Of String) = ClickOK(Sub(f) CType(f, PribeNia.frmFlashPwd).btnChange.PerformClick(),
                                                  change("secret", "new", "other"),
                                                  change("guess", "new", "new"),
                                                  change("secret", "new", "new"),
                                                  Password("secret"),
                                                  Password("new"))
        Assert.Equal({"Mismatch! Re-enter your new password.", "Wrong! Re-enter your current password.",
                      "Password successfully changed.", "Wrong password!!!",
                      "USB port has been disabled. Remove any flash drive if any."}, messages)
        Assert.Equal("new", Registry.CurrentUser.OpenSubKey(FLASH).GetValue("Log"))
        Assert.Equal(4, Start())
    End Sub
End Class
