' TEMPORARY build shim - not to be delivered: replaced by Form8.vb
Public Class Form8 : Inherits Form : End Class
