' TEMPORARY build shim - not to be delivered: replaced by Form13.vb
Public Class Form13 : Inherits Form : Friend GroupBox56 As New GroupBox : End Class
