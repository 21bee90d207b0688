' TEMPORARY build shim - not to be delivered: replaced by Form1.24.Designer.vb
Partial Class Form1
    Private Sub InitializeComponentPart11()
    End Sub
End Class
