Module modGlobal
    ' The licence component that frmMain configures and checks.
    Public SL As New SoftwareLock
End Module
