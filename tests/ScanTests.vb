Public Class ScanTests
    Implements IDisposable

    Private ReadOnly report As String = Path.Combine(Application.StartupPath, "Scan Report.txt")
    Private ReadOnly scan As PribeNia.frmSytazaScan = PribeNia.My.MyProject.Forms.frmSytazaScan

    Public Sub New()
        scan.Show()
        ' This machine's loopback, never the range that the form starts with.
        scan.txtIP1.Text = "127"
        scan.txtIP2.Text = "0"
        scan.txtIP3.Text = "0"
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        scan.Dispose()
        File.Delete(report)
    End Sub

    Private Function Listed() As List(Of String)
        Dim lines As New List(Of String)
        For Each item As ListViewItem In scan.LBox.Items
            lines.Add(item.Text)
        Next
        Return lines
    End Function

    <Fact>
    Public Sub LoopbackScanListsAndReportsEveryAddress()
        Assert.Empty(Dialogs.Run(AddressOf scan.btnStart.PerformClick))
        Dim lines As List(Of String) = Listed()
        Assert.Equal(256, lines.Count)
        Assert.Contains("127.0.0.1 - (Taken)", lines)
        Assert.Equal(lines, File.ReadAllLines(report))
        Assert.Equal("Scanning completed!", scan.lblMsg.Text)
    End Sub

    <Fact>
    Public Sub EmptyOctetAsksForAnAddressAndScansNothing()
        scan.txtIP2.Text = ""
        Assert.Equal({"Please enter an IP address"}, Dialogs.Run(AddressOf scan.btnStart.PerformClick))
        Assert.Empty(Listed())
        Assert.False(File.Exists(report))
    End Sub

    <Fact>
    Public Sub UnresolvableHostReportsAPingError()
        scan.txtIP1.Text = "x"
        Dim messages As List(Of String) = Dialogs.Run(AddressOf scan.btnStart.PerformClick)
        Assert.StartsWith("An error has occured in ping routine", Assert.Single(messages))
        Assert.Empty(Listed())
        Assert.True(scan.btnStart.Enabled)
    End Sub
End Class
