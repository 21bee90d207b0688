' The list of station time alerts. Form1's Timer1 adds a line to ListBox1 and shows this form when a
' station reaches the minutes set for it in Form11; PictureBox283 shows it again. Closing only hides
' the window, so the list keeps its lines for the next Show.
Public Class Form9

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
    End Sub

    Private Sub Form9_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            e.Cancel = True
            Me.Hide()
        End If
    End Sub
End Class
