' TEMPORARY build shim - not to be delivered: replaced by Form9.vb
Public Class Form9 : Inherits Form : Friend ListBox1 As New ListBox : End Class
