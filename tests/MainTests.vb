''' <summary>
''' Tests frmMain's default instance. Loading shows the free-software status and leaves all four
''' tool buttons enabled. Each button opens its tool modally; the answer records the window's type
''' name and presses any btnClose found in it, and the main form must end up enabled. Finally
''' disposes the main form so the next test gets a fresh one.
''' </summary>
Public Class MainTests

    <Fact>
    Public Sub LoadShowsFreeStatusWithTheToolsEnabled()
        Dim main As PribeNia.frmMain = PribeNia.My.MyProject.Forms.frmMain
        main.Show()
        Try
            Assert.Equal("Free software by www.vendor.example. Registration is not required.", main.lblStatus.Text)
            Assert.True(main.btnLock.Enabled And main.btnSyn.Enabled And main.btnScan.Enabled And main.btnFlash.Enabled)
        Finally
            main.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub EachToolButtonOpensItsTool()
        Dim main As PribeNia.frmMain = PribeNia.My.MyProject.Forms.frmMain
        main.Show()
        Try
            Dim opened As New List(Of String)
            For Each tool As Button In {main.btnLock, main.btnSyn, main.btnScan, main.btnFlash}
                Dialogs.Run(AddressOf tool.PerformClick,
                            Sub(f)
                                opened.Add(f.GetType().Name)
                                For Each close As Button In f.Controls.Find("btnClose", True)
                                    close.PerformClick()
                                Next
                            End Sub)
            Next
            Assert.Equal({"frmSytazaLock", "frmSytazaSync", "frmSytazaScan", "frmSytazaFlash"}, opened)
            Assert.True(main.Enabled)
        Finally
            main.Dispose()
        End Try
    End Sub
End Class
