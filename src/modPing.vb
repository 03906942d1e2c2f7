Module modPing
    ' Milliseconds to wait for each reply; frmSytazaScan sets it before a scan.
    Public PingTimeOut As Short
    ' True when the host of the last Ping answered.
    Public Result As Boolean

    ' Sends one ICMP echo to host. Errors, such as a name that can't be resolved, go to the caller.
    Public Sub Ping(ByVal host As String)
        Using echo As New System.Net.NetworkInformation.Ping
            Result = (echo.Send(host, PingTimeOut).Status = System.Net.NetworkInformation.IPStatus.Success)
        End Using
    End Sub
End Module
