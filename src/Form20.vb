' Lists every customer with name, phone and debt. users.cb holds "name-code-phone" records split
' on "~", entry 0 being the placeholder no list shows; bedehkar.cb holds "code`amount" records
' split on "~". As in Form1's debt updates, the last record with a customer's code is the one in
' force, and a customer without one owes nothing.
Public Class Form20

    Private Sub Form20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim users() As String = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
        Dim bedehi() As String = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
        ListView1.Items.Clear()
        For i = 1 To users.Length - 1
            If users(i) <> "" Then
                Dim un() As String = users(i).Split("-")
                Dim debt As String = "0"
                For Each b In bedehi
                    If b.Split("`")(0) = un(1) Then debt = b.Split("`")(1)
                Next
                ListView1.Items.Add(New ListViewItem(New String() {un(0), un(2), debt}))
            End If
        Next
    End Sub

End Class
