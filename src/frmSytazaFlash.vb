Public Class frmSytazaFlash

    Private Sub frmSytazaFlash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Start = 4 is the value frmFlashPwd writes to turn USB storage off.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\System\CurrentControlSet\Services\USBSTOR", "Start", Nothing) = 4 Then
            lblStatus.Text = "Disabled"
            radEnable.Checked = True
        Else
            lblStatus.Text = "Enabled"
            radDisable.Checked = True
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' frmFlashPwd takes its action from this text once the password is right.
        If radEnable.Checked Then
            frmFlashPwd.grpPwd.Text = radEnable.Text
        Else
            frmFlashPwd.grpPwd.Text = radDisable.Text
        End If
        frmFlashPwd.ShowDialog()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
