' The customers' queue (صف مشتریان) of Label419 and PictureBox208: the desk adds the name of a
' customer who waits for a free station (a member picked from users.cb or any name typed) and
' removes the one whose turn has come. The queue is kept in saf.cb as "~"-joined "name - hh:mm"
' lines, so closing the window loses nothing. GroupBox56 covers the form in the 'basic' edition,
' as Form1's Load and Form6 set it; Load sets it again, since a closed form is made anew.
Public Class Form13
    Dim saf As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\saf.cb"

    Private Sub Form13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Form1.lice = "basic" Then
            GroupBox56.Visible = True
        End If
        ' users.cb records are name-code-phone; the first one is the "a-100-1" placeholder.
        ComboBox1.Items.Clear()
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb") Then
            Dim users() As String = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
            For i = 1 To users.Length - 1
                If users(i).Split("-")(0) <> "" Then ComboBox1.Items.Add(users(i).Split("-")(0))
            Next
        End If
        ListBox1.Items.Clear()
        If My.Computer.FileSystem.FileExists(saf) Then
            For Each s As String In My.Computer.FileSystem.ReadAllText(saf).Split("~")
                If s <> "" Then ListBox1.Items.Add(s)
            Next
        End If
        Label2.Text = "تعداد : " & ListBox1.Items.Count
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' "~" would split the name into two lines of saf.cb.
        If ComboBox1.Text.Replace("~", "").Trim = "" Then
            MessageBox.Show("نام مشتری را وارد نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ListBox1.Items.Add(ComboBox1.Text.Replace("~", "").Trim & " - " & My.Computer.Clock.LocalTime.ToString("HH:mm"))
        ComboBox1.Text = ""
        Save()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ListBox1.SelectedIndex = -1 Then
            MessageBox.Show("یک مشتری را از صف انتخاب نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
        Save()
    End Sub

    Private Sub Save()
        My.Computer.FileSystem.WriteAllText(saf, String.Join("~", ListBox1.Items.Cast(Of String)().ToArray()), False)
        Label2.Text = "تعداد : " & ListBox1.Items.Count
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

End Class
