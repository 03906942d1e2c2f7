' Main window of a licensed tool. The constructor configures the license component SL, and the
' buttons open modal tool dialogs. checkLicense reads SL and a saved trial counter to decide which
' tool buttons stay enabled. Button1 resets that counter, cancels registration and ends the
' process. btnUpdate_Click deletes a leftover zip and starts an updater program beside the
' executable, then exits. sendEmail posts a message over authenticated, encrypted SMTP.
Imports System.Net.Mail
Imports System.IO.Compression

Public Class frmMain

    ''' <summary>
    ''' Runs after InitializeComponent so the designer controls exist first. The SL settings choose
    ''' the name, password, hash, reference length and registry location the lock uses to store and
    ''' check the serial.
    ''' </summary>
    Public Sub New()
        MyBase.New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        SL.AppName = "PribeNia"
        SL.Password = "tupa13"
        SL.HashAlgorithm = SoftwareLock.HashAlgorithms.MD5
        SL.ReferenceLength = 6
        SL.RegistryBaseKey = "Sytaza\PribeNia"
        SL.RegistrySubKey = "SerialNo"
    End Sub

    Private Sub btnLock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLock.Click
        frmSytazaLock.ShowDialog()
    End Sub

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblStatus.Text = "Free software by www.vendor.example. Registration is not required."
    End Sub
    Private Sub checkLicense()
        ' With trial uses left, the count is shown and then decremented. A saved value of 3 shows
        ' 3 and stores 2. Once it reaches zero or below, four tool buttons are disabled.
        If SL.isRegistered Then
            lblStatus.Text = "Software registered."
        ElseIf (SL.isRegistered = False) And (My.Settings.gomo > 0) Then
            lblStatus.Text = "Number of trial left: " & My.Settings.gomo
            My.Settings.gomo = My.Settings.gomo - 1
            ' Save persists the decrement, so the count survives a restart.
            My.Settings.Save()
        ElseIf (SL.isRegistered = False) Then
            btnLock.Enabled = False
            btnFlash.Enabled = False
            btnScan.Enabled = False
            btnSyn.Enabled = False
            lblStatus.Text = "Trial expired"
        End If
    End Sub
    Private Sub sendEmail()
        ' Send blocks until the server answers, so the wait cursor covers that time.
        Cursor = Cursors.WaitCursor
        Dim pwd As String
        pwd = "<SMTP_PASSWORD>"
        Dim objEmail As New MailMessage()
        objEmail.From = New MailAddress("requests@mail.example")
        objEmail.To.Add("requests@mail.example")
        ' Send through Google SMTP server
        Dim smtp As New SmtpClient("smtp.gmail.com")
        smtp.Credentials = New System.Net.NetworkCredential("requests@mail.example", pwd)
        ' Port 587 with EnableSsl upgrades the connection to TLS before the credentials are sent.
        smtp.Port = 587
        smtp.EnableSsl = True
        Try
            smtp.Send(objEmail)
            MsgBox("Success! Check your email within 24 hours.", MsgBoxStyle.Information, "Request Serial No")
        Catch ex As SmtpException
            MessageBox.Show(ex.Message)
        End Try
        Cursor = Cursors.Default
    End Sub

    Private Sub btnActivate_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Sets the trial counter to 7 and saves it before cancelling registration. The End
        ' statement below then stops the application at once, without normal form closing.
        My.Settings.gomo = 7
        My.Settings.Save()
        If SL.CancelRegistration = True Then
            lblStatus.Text = "Software not registered."
        End If

        End

    End Sub

    Private Sub btnRegister_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' End terminates the whole application immediately, without the usual close sequence.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        frmTest.ShowDialog()
    End Sub

    Private Sub brnSyn_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSyn.Click
        frmSytazaSync.ShowDialog()
    End Sub

    Private Sub btnFlash_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnFlash.Click
        frmSytazaFlash.ShowDialog()
    End Sub

    Private Sub GroupBox3_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles GroupBox3.Enter

    End Sub

    Private Sub btnScan_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnScan.Click
        frmSytazaScan.ShowDialog()
    End Sub

    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim currentDir As String = Application.StartupPath

        Dim msg As String = "PribeNia will exit for upgrade process. Sure to exit and proceed?"
        Dim iReply As Integer
        ' Confirm exit 
        iReply = MsgBox(msg, MsgBoxStyle.OkCancel)
        ' MsgBox returns 1 for OK. Cancel returns 2 and leaves everything unchanged.
        If iReply = 1 Then
            Try
                ' exit current application
                ' Clean up upgrade ziped files
                cleanUp()
                ' The updater must sit in the startup folder. If starting it throws, the message
                ' is shown and this program keeps running.
                Process.Start(currentDir & "\Update.exe")
                End
            Catch ex As Exception
                MsgBox("Failed to run upgrade program.")
            End Try
        End If
    End Sub
    Private Sub cleanUp()
        Dim currentDir As String = Application.StartupPath
        Dim zipFileName As String = currentDir & "\PribeNia.zip"

        ' Dir returns an empty string when no file matches, so a nonzero length means the zip
        ' exists. Its attributes are reset so Kill can delete it even when it is read-only.
        If (Len(Dir(zipFileName)) > 0) Then
            ' clear attributes, then delete the fie
            SetAttr(zipFileName, vbNormal)
            Kill(zipFileName)
        End If
    End Sub

End Class
