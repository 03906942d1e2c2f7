''' <summary>
''' An empty form class that declares no members or handlers.
''' </summary>
Public Class frmTest

End Class
