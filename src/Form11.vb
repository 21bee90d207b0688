' The alert setting of one station. Form1 puts the station number in alertn before showing this
' form; the minutes typed here go to Form1.alert(alertn), which Timer1 compares with the station's
' elapsed minutes (hours * 60 + minutes) to list the station in Form9 and play the alert sound.
Public Class Form11

    ''' <summary>Every station's alert icon shows this one form, so the heading follows alertn at each Show.</summary>
    Public Shadows Sub Show()
        Label1.Text = "دستگاه شماره " & Form1.alertn.ToString
        MyBase.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not IsNumeric(TextBox1.Text) Then
            MessageBox.Show("زمان هشدار را به دقیقه وارد نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Form1.alert(Form1.alertn) = Int(Val(TextBox1.Text)).ToString
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
