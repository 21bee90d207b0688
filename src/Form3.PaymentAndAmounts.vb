Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    Private medit As Integer
    Public vijeh() As String
    Private bedehi(), consoles(), sett() As String
    Friend bedehkar As Integer
    Private mablagh, hdas As Double
    Private code, daste, emrooz, info, khadamat, kolebedehkaran, times As String
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            If Label3.Text.Split(" ")(6) = "0" Then
                Me.Enabled = False
                Form5.Show()
            End If
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Select Case Form1.stationnumber
            Case 1
                Form1.onof(1) = 1
                Me.Close()
            Case 2
                Form1.onof(2) = 1
                Me.Close()
            Case 3
                Form1.onof(3) = 1
                Me.Close()
            Case 4
                Form1.onof(4) = 1
                Me.Close()
            Case 5
                Form1.onof(5) = 1
                Me.Close()
            Case 6
                Form1.onof(6) = 1
                Me.Close()
            Case 7
                Form1.onof(7) = 1
                Me.Close()
            Case 8
                Form1.onof(8) = 1
                Me.Close()
            Case 9
                Form1.onof(9) = 1
                Me.Close()
            Case 10
                Form1.onof(10) = 1
                Me.Close()
            Case 11
                Form1.onof(11) = 1
                Me.Close()
            Case 12
                Form1.onof(12) = 1
                Me.Close()
            Case 13
                Form1.onof(13) = 1
                Me.Close()
            Case 14
                Form1.onof(14) = 1
                Me.Close()
            Case 15
                Form1.onof(15) = 1
                Me.Close()
            Case 16
                Form1.onof(16) = 1
                Me.Close()
            Case 17
                Form1.onof(17) = 1
                Me.Close()
            Case 18
                Form1.onof(18) = 1
                Me.Close()
            Case 19
                Form1.onof(19) = 1
                Me.Close()
            Case 20
                Form1.onof(20) = 1
                Me.Close()
            Case 21
                Form1.onof(21) = 1
                Me.Close()
            Case 22
                Form1.onof(22) = 1
                Me.Close()
            Case 23
                Form1.onof(23) = 1
                Me.Close()
            Case 24
                Form1.onof(24) = 1
                Me.Close()
            Case 25
                Form1.onof(25) = 1
                Me.Close()
            Case 26
                Form1.onof(26) = 1
                Me.Close()
            Case 27
                Form1.onof(27) = 1
                Me.Close()
            Case 28
                Form1.onof(28) = 1
                Me.Close()
            Case 29
                Form1.onof(29) = 1
                Me.Close()
            Case 30
                Form1.onof(30) = 1
                Me.Close()
            Case 31
                Form1.onof(31) = 1
                Me.Close()
            Case 32
                Form1.onof(32) = 1
                Me.Close()
            Case 33
                Form1.onof(33) = 1
                Me.Close()
            Case 34
                Form1.onof(34) = 1
                Me.Close()
            Case 35
                Form1.onof(35) = 1
                Me.Close()
            Case 36
                Form1.onof(36) = 1
                Me.Close()
        End Select
        Me.Close()
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Me.Enabled = True
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Enabled = False
        Form5.Show()
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If Not IsNumeric(TextBox2.Text) Then TextBox2.Text = "0" : TextBox2.SelectionStart = TextBox2.Text.Length
        Label13.Text = Val(TextBox2.Text) + Val(Label401.Text) + Val(Label5.Text) + Val(Label1.Text) - Val(Label16.Text)
        If Val(Label13.Text) < 0 Then
            Label13.ForeColor = Color.Red
        Else
            Label13.ForeColor = Color.Green
        End If
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox1.Text = TextBox1.Text.Replace("-", "")
        TextBox1.Text = TextBox1.Text.Replace("`", "")
        TextBox1.Text = TextBox1.Text.Replace("~", "")
        TextBox1.Text = TextBox1.Text.Replace("--", "")
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            If Label3.Text.Split(" ")(6) = "0" Then
                Me.Enabled = False
                Form5.Show()
            End If
        End If
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If Not IsNumeric(TextBox3.Text) Then TextBox3.Text = ""
        TextBox3.Text = TextBox3.Text.Replace("-", "")
        TextBox3.Text = TextBox3.Text.Replace("`", "")
        TextBox3.Text = TextBox3.Text.Replace("~", "")
        TextBox3.Text = TextBox3.Text.Replace("--", "")
    End Sub
    Private Sub PictureBox245_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox245.Click
        On Error GoTo L0
        medit = InputBox("مبلغ تغییر یافته را وارد نمایید", "تغییر مبلغ", "0")
        If medit = "0" Then
            Exit Sub
        Else
            Label13.Text = medit
            Exit Sub
        End If
L0:   End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Form1.Enabled = True
        Select Case Form1.stationnumber
            Case 1
                Form1.onof(1) = 1
                Me.Close()
            Case 2
                Form1.onof(2) = 1
                Me.Close()
            Case 3
                Form1.onof(3) = 1
                Me.Close()
            Case 4
                Form1.onof(4) = 1
                Me.Close()
            Case 5
                Form1.onof(5) = 1
                Me.Close()
            Case 6
                Form1.onof(6) = 1
                Me.Close()
            Case 7
                Form1.onof(7) = 1
                Me.Close()
            Case 8
                Form1.onof(8) = 1
                Me.Close()
            Case 9
                Form1.onof(9) = 1
                Me.Close()
            Case 10
                Form1.onof(10) = 1
                Me.Close()
            Case 11
                Form1.onof(11) = 1
                Me.Close()
            Case 12
                Form1.onof(12) = 1
                Me.Close()
            Case 13
                Form1.onof(13) = 1
                Me.Close()
            Case 14
                Form1.onof(14) = 1
                Me.Close()
            Case 15
                Form1.onof(15) = 1
                Me.Close()
            Case 16
                Form1.onof(16) = 1
                Me.Close()
            Case 17
                Form1.onof(17) = 1
                Me.Close()
            Case 18
                Form1.onof(18) = 1
                Me.Close()
            Case 19
                Form1.onof(19) = 1
                Me.Close()
            Case 20
                Form1.onof(20) = 1
                Me.Close()
            Case 21
                Form1.onof(21) = 1
                Me.Close()
            Case 22
                Form1.onof(22) = 1
                Me.Close()
            Case 23
                Form1.onof(23) = 1
                Me.Close()
            Case 24
                Form1.onof(24) = 1
                Me.Close()
            Case 25
                Form1.onof(25) = 1
                Me.Close()
            Case 26
                Form1.onof(26) = 1
                Me.Close()
            Case 27
                Form1.onof(27) = 1
                Me.Close()
            Case 28
                Form1.onof(28) = 1
                Me.Close()
            Case 29
                Form1.onof(29) = 1
                Me.Close()
            Case 30
                Form1.onof(30) = 1
                Me.Close()
            Case 31
                Form1.onof(31) = 1
                Me.Close()
            Case 32
                Form1.onof(32) = 1
                Me.Close()
            Case 33
                Form1.onof(33) = 1
                Me.Close()
            Case 34
                Form1.onof(34) = 1
                Me.Close()
            Case 35
                Form1.onof(35) = 1
                Me.Close()
            Case 36
                Form1.onof(36) = 1
                Me.Close()
        End Select
        Me.Close()
    End Sub
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        On Error GoTo L0
        Dim percent As Double = Val(InputBox("چند درصد تخفیف اعمال گردد ؟", "تخفیف", "10"))
        If percent = 0 Then
            Exit Sub
        Else
            Label13.Text = Val(Label13.Text) - Val(Label13.Text) * percent / 100
            medit = Val(Label13.Text)
        End If
L0:   End Sub
End Class
