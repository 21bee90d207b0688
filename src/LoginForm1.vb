' Brings back the main window that the lock menu made invisible (Form1.Opacity = 0, passloc = 1).
' The password is setting(3), the one Form1's other prompts ask for to enter and leave its
' sections. The lock and tray handlers hide Cancel, so a locked window can only be reopened here.
Public Class LoginForm1

    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        If PasswordTextBox.Text = Form1.setting(3) Then
            Form1.Opacity = 1
            Form1.passloc = 0
            Form1.Show()
            Form1.Focus()
            Me.Close()
        Else
            MessageBox.Show("رمز صحیح نیست", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
        Me.Close()
    End Sub

End Class
