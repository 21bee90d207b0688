' TEMPORARY build shim - not to be delivered: replaced by Form12.vb
Public Class Form12 : Inherits Form : End Class
