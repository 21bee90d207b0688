' TEMPORARY build shim - not to be delivered
Partial Class Form1
    Private Sub InitializeComponentPart11()
    End Sub
End Class
Public Class Form9 : Inherits Form : Friend ListBox1 As New ListBox : End Class
Public Class Form11 : Inherits Form : End Class
Public Class Form13 : Inherits Form : Friend GroupBox56 As New GroupBox : End Class
Public Class Form8 : Inherits Form : End Class
Public Class Form5 : Inherits Form : End Class
Public Class Form12 : Inherits Form : End Class
