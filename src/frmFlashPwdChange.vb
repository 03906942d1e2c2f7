' Replaces the stored password after checking the current one. OK requires the new and re-entered
' fields to match after trimming. ReadKey then compares the current field with the Log value, and
' only a match lets WriteKey store the new text.
Imports Microsoft.Win32
Public Class frmFlashPwdChange

    ''' <summary>
    ''' Set only by ReadKey; an exception there leaves the previous value.
    ''' </summary>
    Dim booPwd As Boolean

    Private Sub frmFlashPwdChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        ' Trimmed text is compared, but WriteKey saves txtPwdNew untrimmed, so leading or trailing
        ' spaces become part of the stored password.
        If Trim(txtPwdNew.Text) <> Trim(txtPwdRe.Text) Then
            MsgBox("Mismatch! Re-enter your new password.")
            txtPwdRe.Clear()
            txtPwdRe.Focus()
            Exit Sub
        Else
            ReadKey()
            If booPwd = True Then
                WriteKey()
            Else
                MsgBox("Wrong! Re-enter your current password.")
                txtPwdCurr.Clear()
                txtPwdCurr.Focus()
                Exit Sub
            End If
        End If
        MsgBox("Password successfully changed.")
        ' Under Mono only closing re-enables the window beneath a modal form; Dispose alone leaves it disabled.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub ReadKey()
        Try
            Dim strLocate As String
            Dim strPwd As String
            strLocate = "HKEY_CURRENT_USER\SOFTWARE\Sytaza\Flash"
            ' frmFlashPwd reads the same location and value name, so a change here governs the USB
            ' toggle.
            strPwd = My.Computer.Registry.GetValue(strLocate, "Log", Nothing)
            If strPwd <> txtPwdCurr.Text Then
                booPwd = False
                Exit Sub
            Else
                booPwd = True
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox("Error No " & Err.Number & ":" & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub WriteKey()
        Dim start_code As RegistryKey = Registry.CurrentUser
        Try
            ' OpenSubKey returns Nothing when the key is absent, so the key is created, and
            ' CreateSubKey returns it writable.
            Dim MAIN_KEY As RegistryKey = start_code.OpenSubKey("SOFTWARE\Sytaza\Flash", True)
            If MAIN_KEY Is Nothing Then  'If key doesn't exist
                MAIN_KEY = start_code.CreateSubKey("SOFTWARE\Sytaza\Flash")
            End If
            MAIN_KEY.SetValue("Log", txtPwdNew.Text)
        Catch ex As Exception
            MsgBox("Error No " & Err.Number & ":" & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
