' The update window of PictureBox335 and the بروزرسانی menu. The program has no update server of
' its own to ask, so it shows the installed version (from My.Application.Info) and, like the
' program's other web-site items, Button1 hands the vendor's address to the shell's browser,
' where a newer version is to be had.
Public Class Form12

    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = My.Application.Info.Version.ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        System.Diagnostics.Process.Start("www.softvendor.example")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
