' Puts enabling or disabling USB mass storage behind a password held as the Log value under the
' current user's Sytaza\Flash key. OK first runs ReadPwd to set booPwd. The group box caption then
' picks the routine that rewrites the USBSTOR Start value, updates status controls on other forms
' and closes.
Imports Microsoft.Win32
Public Class frmFlashPwd

    ''' <summary>
    ''' Set only by ReadPwd; if ReadPwd throws, the result of the previous check stays.
    ''' </summary>
    Dim booPwd As Boolean
    Dim booOK As Boolean

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ReadPwd()
        If booPwd = False Then
            MsgBox("Wrong password!!!")
            txtPwd.Focus()
            Exit Sub
        End If
        ' The caption must match one of these strings exactly; any other caption leaves the
        ' registry untouched and the form open.
        If grpPwd.Text = "Disable USB Port" Then
            disableUSB()
            frmSytazaFlash.lblStatus.Text = "Disabled"
            ' Selects the option for the opposite action, so the next request undoes this one.
            frmSytazaFlash.radEnable.Checked = True
            MsgBox("USB port has been disabled. Remove any flash drive if any.")
        ElseIf grpPwd.Text = "Enable USB Port" Then
            enableUSB()
            frmSytazaFlash.lblStatus.Text = "Enabled"
            frmSytazaFlash.radDisable.Checked = True
            MsgBox("USB has been enabled. Re-plug the flash drive if any.")
        Else
            MsgBox("Not recognised")
            Exit Sub
        End If
        ' Under Mono only closing re-enables the window beneath a modal form; Dispose alone leaves it disabled.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub ReadPwd()
        Try
            Dim strLocate As String
            Dim strPwd As String
            strLocate = "HKEY_CURRENT_USER\SOFTWARE\Sytaza\Flash"
            ' GetValue returns Nothing when the key or value is absent, and VB string comparison
            ' treats Nothing as empty, so an empty entry then matches.
            strPwd = My.Computer.Registry.GetValue(strLocate, "Log", Nothing)
            If strPwd <> txtPwd.Text Then
                booPwd = False
                Exit Sub
            Else
                booPwd = True
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(Err.Number & ":" & Err.Description)
        End Try
    End Sub

    Private Sub disableUSB()
        Dim start_code As RegistryKey = Registry.LocalMachine
        Try
            ' Write access is needed for SetValue, and writing under HKEY_LOCAL_MACHINE normally
            ' needs administrator rights, hence the UAC hint.
            Dim MAIN_KEY As RegistryKey = start_code.OpenSubKey("System\CurrentControlSet\Services\USBSTOR", True)
            If MAIN_KEY Is Nothing Then  'If key doesn't exist
                MAIN_KEY = start_code.CreateSubKey("System\CurrentControlSet\Services\USBSTOR")
            End If
            ' A Start value of 4 disables the USB storage driver service, and the string is stored
            ' as a DWORD number.
            MAIN_KEY.SetValue("Start", "4", RegistryValueKind.DWord)
            start_code.Close()
            frmMain.lblStatus.Text = "Disabled"
        Catch ex As Exception
            MsgBox("Error No:" & Err.Number & ":" & Err.Description & vbNewLine & "Disable User Account Control (UAC) to use this software.", MsgBoxStyle.Critical)
            booOK = False
        End Try
    End Sub

    Private Sub enableUSB()
        Dim start_code As RegistryKey = Registry.LocalMachine
        Try
            Dim MAIN_KEY As RegistryKey = start_code.OpenSubKey("System\CurrentControlSet\Services\USBSTOR", True)
            If MAIN_KEY Is Nothing Then  'If key doesn't exist
                MAIN_KEY = start_code.CreateSubKey("System\CurrentControlSet\Services\USBSTOR")
            End If
            ' 3 returns the service to demand start, so the driver loads when a drive is plugged
            ' in.
            MAIN_KEY.SetValue("Start", "3", RegistryValueKind.DWord)
            start_code.Close()
        Catch ex As Exception
            MsgBox("Error No:" & Err.Number & ":" & Err.Description & vbNewLine & "Disable User Account Control (UAC) to use this software.", MsgBoxStyle.Critical)
            booOK = False
        End Try
    End Sub

    Private Sub btnChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChange.Click
        frmFlashPwdChange.ShowDialog()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
