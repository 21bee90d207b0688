' Shows the reports mailed to the club's manager. The sender helper that Timer5 and the closing
' report start raises mailcounter.cb by one after each mail and adds a "date~subject~recipient"
' line to maillog.cb; the program itself only reads the counter.
Public Class Form17

    Private Sub Form17_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label1.Text = "تعداد گزارش های ارسال شده : " & Val(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\mailcounter.cb")).ToString
        ListView1.Items.Clear()
        ' No log exists until the first mail has gone out.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\maillog.cb") Then
            For Each line In My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\maillog.cb").Split(New String() {vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
                ListView1.Items.Add(New ListViewItem(line.Split("~")))
            Next
        End If
    End Sub

End Class
