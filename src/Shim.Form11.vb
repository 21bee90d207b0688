' TEMPORARY build shim - not to be delivered: replaced by Form11.vb
Public Class Form11 : Inherits Form : End Class
