' The exit dialog. The exit menus (Form1's خروج items and the tray's Exit) show it after GC-Backup
' has been started; Button1 (بله) ends the program with End, which leaves GC-Backup running on its
' own, and Button2 (خیر) only closes the dialog, so the program goes on.
Public Class Form8

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        End
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

End Class
