' Pings every host address from 0 to 255 in the subnet typed into three octet boxes, one at a
' time, and lists each as Taken or Vacant. It can also append each line to a report file beside
' the executable. Start runs the whole sweep on the UI thread and pumps messages, so Stop can set
' a shared flag that ends it. View opens the report file.
Imports System.IO

Public Class frmSytazaScan
    Dim emStop As Boolean
    Dim strReport As String
    Dim booWrite As Boolean

    Private Sub frmSytazaScan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        txtIP1.Select()
        emStop = False
        btnStop.Enabled = False
        btnStart.Focus()
    End Sub

    Private Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        Dim errText As String
        Dim pingIP As Short
        Dim ipRange As String
        Dim strResult As String

        ' The old report is deleted before the input is checked, even when writing is off, so
        ' nothing stale stays. A failed delete is ignored, so new lines would then be added to the
        ' old file.
        strReport = Application.StartupPath & "\Scan Report.txt"
        Try
            If File.Exists(strReport) Then
                File.Delete(strReport)
            End If
        Catch ex As Exception

        End Try

        If chkReport.Checked Then
            booWrite = True
        Else
            booWrite = False
        End If

        If txtIP1.Text = "" Or txtIP2.Text = "" Or txtIP3.Text = "" Or txtPingTimeOut.Text = "" Then
            MsgBox("Please enter an IP address", CType((MsgBoxStyle.Critical + MsgBoxStyle.OkOnly), MsgBoxStyle), "BuduIP")
            Exit Sub
        End If

        txtPingTimeOut.Enabled = False
        btnStart.Enabled = False
        btnStop.Enabled = True
        LBox.Items.Clear()


        ipRange = txtIP1.Text & "." & txtIP2.Text & "." & txtIP3.Text & "."

        ' The entry is multiplied by 100 before it is stored, so "5" becomes 500 and "2.5" becomes
        ' 250.
        PingTimeOut = CShort(Val(txtPingTimeOut.Text) * 100)

        pbPing.Value = 0

        pingIP = 0

        lblMsg.Text = "Scanning..."

        Try
            Do While pingIP <= 255
                Ping(ipRange & pingIP)
                ' Result holds the reachability outcome left by the Ping call just before it.
                If Result = False Then
                    LBox.Items.Add(ipRange & pingIP & " - (Vacant)")
                    LBox.Items(LBox.Items.Count - 1).ForeColor = Color.WhiteSmoke
                    LBox.EnsureVisible(LBox.Items.Count - 1)
                    If booWrite = True Then
                        strResult = ipRange & pingIP & " - (Vacant)" & Environment.NewLine
                        File.AppendAllText(strReport, strResult)
                    End If
                Else
                    LBox.Items.Add(ipRange & pingIP & " - (Taken)")
                    If booWrite = True Then
                        strResult = ipRange & pingIP & " - (Taken)" & Environment.NewLine
                        File.AppendAllText(strReport, strResult)
                    End If
                End If
                pingIP = pingIP + 1
                pbPing.Value = pbPing.Value + 1
                ' The flag is checked after the counters advance. Exit Try skips the completion
                ' message, so the label keeps "Scanning stopped!".
                If emStop Then Exit Try
                ' Lets queued clicks, including Stop, run between pings. Without it the form would
                ' not respond until all 256 addresses are done.
                Application.DoEvents()
            Loop
            lblMsg.Text = "Scanning completed!"
        Catch ex As Exception
            errText = "An error has occured in ping routine" & vbCrLf & vbCrLf & ex.ToString
            MsgBox(errText, CType((MsgBoxStyle.Critical + MsgBoxStyle.OkOnly), MsgBoxStyle), "ipScanner")
            txtPingTimeOut.Enabled = True
            btnStart.Enabled = True
            btnStop.Enabled = False
        End Try
        ' This cleanup runs after both a normal end and an error. Clearing the flag stops the next
        ' Start from ending after its first address.
        emStop = False
        txtPingTimeOut.Enabled = True
        btnStart.Enabled = True
        btnStop.Enabled = False
        pbPing.Value = 0
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        emStop = True
        lblMsg.Text = "Scanning stopped!"
    End Sub

    Private Sub btnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnView.Click
        OpenReport()
    End Sub

    Private Sub OpenReport()
        strReport = Application.StartupPath & "\Scan Report.txt"
        Try
            Process.Start(strReport)
        Catch ex As Exception
            MsgBox("Report not found.")
        End Try
    End Sub
End Class
