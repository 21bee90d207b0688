' Picks the customer of a checkout for Form3, which stays disabled while this form is open. The
' names come from users.cb as Form2 lists them (slot 0 left out, so code 101 is the first name). OK
' writes the customer into Form3.Label3 as "نام : <name> - کد مشتری <code>", the text Form3 takes
' the code from, and the customer's record of bedehkar.cb into Label7, Label23 and bedehkar as
' Form3_Load does; then Form3 is enabled again. Closed without a customer, Form3 goes back to cash.
Public Class Form5
    Dim users(), un(), bedehi() As String

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        users = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
        For z = 1 To users.Length - 1
            un = users(z).Split("-")
            ComboBox1.Items.Add(un(0))
        Next
        ComboBox1.Items.Remove("")
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        TextBox1.Text = users(ComboBox1.SelectedIndex + 1).Split("-")(1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Val(TextBox1.Text) - 100 - 1 >= 0 And Val(TextBox1.Text) - 100 - 1 < ComboBox1.Items.Count Then
            ComboBox1.SelectedIndex = Val(TextBox1.Text) - 100 - 1
            Form3.Label3.Text = "نام : " & ComboBox1.SelectedItem & " - کد مشتری " & TextBox1.Text
            Form3.Label7.Text = "0"
            Form3.Label23.Text = "0"
            Form3.bedehkar = -1
            bedehi = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
            For i As Integer = 0 To bedehi.Length - 1
                If bedehi(i).Split("`")(0) = TextBox1.Text Then
                    Form3.Label7.Text = bedehi(i).Split("`")(1)
                    Form3.bedehkar = i
                End If
            Next
            If Form3.Label7.Text.Contains("-") Then
                Form3.Label23.Text = Form3.Label7.Text.Replace("-", "+")
                Form3.Label7.Text = "ندارد"
            End If
            Me.Close()
        Else
            MessageBox.Show("مشتری با این کد وجود ندارد", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox1.Text = ""
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Form5_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        If Form3.Label3.Text.Split(" ")(6) = "0" Then Form3.RadioButton1.Checked = True
        Form3.Enabled = True
    End Sub
End Class
