' TEMPORARY build shim - not to be delivered: replaced by Form5.vb
Public Class Form5 : Inherits Form : End Class
