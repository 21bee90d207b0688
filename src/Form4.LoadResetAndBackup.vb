' Handles the settings window's events: a reset confirmed twice that deletes the Game Club folder
' under My Documents and rebuilds it with default files, live renaming of four tab pages, forcing
' two dozen text boxes back to "0" when their text is not numeric, enabling a group of
' timed-option controls from a checkbox, and saving a backup preference. The reset reaches into
' Form1 to stop its timers and then exits the whole application, so control never comes back to
' this form afterwards. The backup preference lives in backupsett.cb as two "~"-separated fields,
' flag first and folder second. The checkbox handler and the folder picker each rewrite that whole
' file: the first keeps the stored folder, the second stores the newly picked one. Form18 and
' Form1's FolderBrowserDialog are reached through their default instances.
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private setting As String()
    Private setting2 As String()
    Private setting3 As String()
    Private setting4 As String()
    Private setting5 As String()
    Private setting6 As String()
    Private setting7 As String()
    Private setting8 As String()
    Private backupsett As String()
    Private setting9, setting10, setting11, setting12 As String()

    ''' <summary>
    ''' TextBox51 to TextBox74 each have a guard handler below that resets non-numeric text to "0";
    ''' TextBox75 to TextBox78 set tab captions; TextBox4, TextBox5 and TextBox83 are the fields
    ''' PictureBox26 changes.
    ''' </summary>
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Fills the page from the Game Club files that Button1 writes and Form1's Load reads, so that a
    ''' save keeps the fields the page does not show (setting(1), fields 1 and 3 to 6 of the rates).
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim gc As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\"
        setting = My.Computer.FileSystem.ReadAllText(gc & "setting.cb").Split("~")
        setting2 = My.Computer.FileSystem.ReadAllText(gc & "setting2.cb").Split("~")
        setting3 = My.Computer.FileSystem.ReadAllText(gc & "setting3.cb").Split("~")
        setting4 = My.Computer.FileSystem.ReadAllText(gc & "setting4.cb").Split("~")
        setting5 = My.Computer.FileSystem.ReadAllText(gc & "setting5.cb").Split("~")
        setting6 = My.Computer.FileSystem.ReadAllText(gc & "setting6.cb").Split("~")
        setting7 = My.Computer.FileSystem.ReadAllText(gc & "setting7.cb").Split("~")
        setting8 = My.Computer.FileSystem.ReadAllText(gc & "setting8.cb").Split("~")
        Dim customs() As String = My.Computer.FileSystem.ReadAllText(gc & "customs.cb").Split("`")
        setting9 = customs(0).Split("~")
        setting10 = customs(1).Split("~")
        setting11 = customs(2).Split("~")
        setting12 = customs(3).Split("~")
        backupsett = My.Computer.FileSystem.ReadAllText(gc & "backupsett.cb").Split("~")

        TextBox1.Text = setting3(0)
        TextBox8.Text = setting3(7)
        TextBox9.Text = setting3(8)
        TextBox10.Text = setting3(9)
        TextBox11.Text = setting3(10)
        TextBox3.Text = setting3(2)
        TextBox16.Text = setting2(0)
        TextBox15.Text = setting2(7)
        TextBox14.Text = setting2(8)
        TextBox13.Text = setting2(9)
        TextBox12.Text = setting2(10)
        TextBox17.Text = setting2(2)
        TextBox22.Text = setting(0)
        TextBox21.Text = setting(7)
        TextBox20.Text = setting(8)
        TextBox19.Text = setting(9)
        TextBox18.Text = setting(10)
        TextBox23.Text = setting(2)
        TextBox4.Text = setting(3)
        TextBox5.Text = setting(4)
        TextBox7.Text = setting(5)
        TextBox6.Text = setting(6)
        TextBox27.Text = setting4(0)
        TextBox29.Text = setting4(7)
        TextBox28.Text = setting4(8)
        TextBox26.Text = setting4(9)
        TextBox24.Text = setting4(10)
        TextBox25.Text = setting4(2)
        TextBox48.Text = setting5(9)
        TextBox49.Text = setting5(10)
        TextBox50.Text = setting5(2)
        TextBox33.Text = setting6(0)
        TextBox34.Text = setting6(7)
        TextBox35.Text = setting6(8)
        TextBox30.Text = setting6(9)
        TextBox32.Text = setting6(10)
        TextBox31.Text = setting6(2)
        TextBox39.Text = setting7(0)
        TextBox40.Text = setting7(7)
        TextBox41.Text = setting7(8)
        TextBox36.Text = setting7(9)
        TextBox38.Text = setting7(10)
        TextBox37.Text = setting7(2)
        TextBox45.Text = setting8(0)
        TextBox46.Text = setting8(7)
        TextBox47.Text = setting8(8)
        TextBox42.Text = setting8(9)
        TextBox44.Text = setting8(10)
        TextBox43.Text = setting8(2)
        TextBox54.Text = setting9(0)
        TextBox56.Text = setting9(7)
        TextBox55.Text = setting9(8)
        TextBox53.Text = setting9(9)
        TextBox51.Text = setting9(10)
        TextBox52.Text = setting9(2)
        TextBox75.Text = setting9(11)
        TextBox60.Text = setting10(0)
        TextBox62.Text = setting10(7)
        TextBox61.Text = setting10(8)
        TextBox59.Text = setting10(9)
        TextBox57.Text = setting10(10)
        TextBox58.Text = setting10(2)
        TextBox76.Text = setting10(11)
        TextBox66.Text = setting11(0)
        TextBox68.Text = setting11(7)
        TextBox67.Text = setting11(8)
        TextBox65.Text = setting11(9)
        TextBox63.Text = setting11(10)
        TextBox64.Text = setting11(2)
        TextBox77.Text = setting11(11)
        TextBox72.Text = setting12(0)
        TextBox74.Text = setting12(7)
        TextBox73.Text = setting12(8)
        TextBox71.Text = setting12(9)
        TextBox69.Text = setting12(10)
        TextBox70.Text = setting12(2)
        TextBox78.Text = setting12(11)

        ComboBox1.SelectedIndex = Val(My.Computer.FileSystem.ReadAllText(gc & "dc.cb"))
        ComboBox2.SelectedIndex = Val(My.Computer.FileSystem.ReadAllText(gc & "dr.cb"))
        TextBox83.Text = My.Computer.FileSystem.ReadAllText(gc & "pw2.cb")
        Dim prisetting() As String = My.Computer.FileSystem.ReadAllText(gc & "print.cb").Split("~")
        TextBox79.Text = prisetting(0)
        ComboBox3.SelectedIndex = Val(prisetting(1))
        ' The numbers go first: changing either one selects ComboBox4's last item.
        Dim mailset() As String = My.Computer.FileSystem.ReadAllText(gc & "mailset.cb").Split("~")
        TextBox80.Text = mailset(0)
        TextBox81.Text = mailset(1)
        TextBox82.Text = mailset(2)
        NumericUpDown1.Value = Val(mailset(4))
        NumericUpDown2.Value = Val(mailset(5))
        ComboBox4.SelectedIndex = Val(mailset(3))
        CheckBox1.Checked = (Trim(mailset(6)) = "True")
        ComboBox5.SelectedIndex = Val(My.Computer.FileSystem.ReadAllText(gc & "dcstate.cb"))
        Dim shconsoles() As String = My.Computer.FileSystem.ReadAllText(gc & "shconsoles.cb").Split(",")
        CheckBox2.Checked = shconsoles(1)
        CheckBox3.Checked = shconsoles(2)
        CheckBox4.Checked = shconsoles(3)
        CheckBox5.Checked = shconsoles(4)
        CheckBox6.Checked = shconsoles(5)
        CheckBox7.Checked = shconsoles(6)
        CheckBox8.Checked = shconsoles(7)
        CheckBox9.Checked = shconsoles(8)
        CheckBox10.Checked = shconsoles(9)
        CheckBox11.Checked = shconsoles(10)
        CheckBox12.Checked = shconsoles(11)
        CheckBox13.Checked = shconsoles(12)
        ComboBox6.SelectedIndex = Val(My.Computer.FileSystem.ReadAllText(gc & "rondset.cb"))
        ComboBox7.SelectedIndex = Val(My.Computer.FileSystem.ReadAllText(gc & "debp.cb"))
        CheckBox14.Checked = backupsett(0)
        TextBox84.Text = backupsett(1)
    End Sub

    '모든 데이타 삭제
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The license text is read before anything is asked or deleted, because the folder wipe
        ' below removes license.cb and this string is the only copy written back. A demo copy has
        ' no license.cb: then nothing is written back.
        Dim license As String = Nothing
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\license.cb") Then license = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\license.cb")
        ' Two prompts in a row must both be answered Yes; a No at either one leaves every file
        ' untouched.
        If MessageBox.Show("حذف کلیه داده ها و اطلاعات حساب ها", "آیا اطمینان دارید ؟", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            If MessageBox.Show("آیا اطمینان دارید ؟", "حذف کلیه داده ها و اطلاعات حساب ها", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
                ' Form1's five timers are stopped before the folder is removed; nothing here
                ' starts them again, since the handler ends by exiting the application.
                Form1.Timer1.Stop()
                Form1.Timer2.Stop()
                Form1.Timer3.Stop()
                Form1.Timer4.Stop()
                Form1.Timer5.Stop()
                ' DeleteAllContents removes the folder with every file and subfolder, including
                ' temp, photos and backupsett.cb. Only the files written below come back, so any
                ' other file kept in this folder is gone after a reset.
                My.Computer.FileSystem.DeleteDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club", FileIO.DeleteDirectoryOption.DeleteAllContents)
                My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club")
                ' The saved license text goes back first; the False argument means overwrite
                ' rather than append.
                If license IsNot Nothing Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\license.cb", license, False)
                ' Each of the eight station setting files gets the same default string of eleven
                ' "~"-separated values, so after a reset every station starts with identical
                ' settings. Keeping the stations equal means editing all eight lines together.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting.cb", "1000~500~800~123~123~1~1~1000~2000~3000~4000", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting2.cb", "1000~500~800~123~123~1~1~1000~2000~3000~4000", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting3.cb", "1000~500~800~123~123~1~1~1000~2000~3000~4000", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting4.cb", "1000~500~800~123~123~1~1~1000~2000~3000~4000", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting5.cb", "1000~500~800~123~123~1~1~1000~2000~3000~4000", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting6.cb", "1000~500~800~123~123~1~1~1000~2000~3000~4000", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting7.cb", "1000~500~800~123~123~1~1~1000~2000~3000~4000", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting8.cb", "1000~500~800~123~123~1~1~1000~2000~3000~4000", False)
                ' bedehkar.cb and moaref.cb start as two "0" fields separated by a backtick,
                ' khadamatvijeh.cb as a single "0", and pardakht.cb and vijeh.cb as empty files.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb", "0`0", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh.cb", "0", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\moaref.cb", "0`0", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pardakht.cb", "", False)
                ' times.cb and users.cb get the same starting record of three "-"-separated parts
                ' closed by "~". Splitting either file on "~" therefore yields that record plus
                ' one empty trailing item.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb", "a-100-1~", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb", "a-100-1~", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\vijeh.cb", "", False)
                ' Three product entries, each a name and a price joined by "-" with padding spaces
                ' and closed by "~". The prices 500, 8200 and 1000 sit after the padding, and the
                ' trailing "~" again leaves an empty last item when split.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\kala.cb", "لواشک        -        500~ساندویچ       -       8200~اسنک گوشت      -      1000~", False)
                ' temp and photos are recreated with an empty index.txt each, since the delete
                ' above removed both folders with their contents.
                My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\temp")
                My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\photos")
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\temp\index.txt", "", False)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\photos\index.txt", "", False)
                ' The user is told the program will close and must be started again, and
                ' Application.Exit then closes every open form.
                MessageBox.Show("هم اکنون نرم افزار به صورت خودکار بسته خواهد شد ، مجدد اجرا فرمایید", "حذف کلیه داده ها", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Application.Exit()
            End If
        End If
    End Sub

    'textchanged 1
    Private Sub TextBox75_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75.TextChanged
        ' Each keystroke in TextBox75 renames the ninth tab (index 8); TextBox76 to TextBox78 do
        ' the same for indexes 9 to 11. An empty box gives an empty caption, and TabControl1 needs
        ' at least twelve pages or the index throws.
        TabControl1.TabPages(8).Text = TextBox75.Text
    End Sub

    'textchanged 2
    Private Sub TextBox76_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.TextChanged
        TabControl1.TabPages(9).Text = TextBox76.Text
    End Sub

    'textchanged 3
    Private Sub TextBox77_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox77.TextChanged
        TabControl1.TabPages(10).Text = TextBox77.Text
    End Sub

    'textchanged 4
    Private Sub TextBox78_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox78.TextChanged
        TabControl1.TabPages(11).Text = TextBox78.Text
    End Sub

    Private Sub TextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged
        ' Any text IsNumeric rejects, including an empty box, is replaced by "0". The assignment
        ' raises TextChanged again, but "0" passes, so the handler runs at most twice per edit.
        ' Example: typing "a" after "12" gives "12a", which turns into "0" rather than "12".
        ' Deleting the last digit also yields "0", so the box can never be left blank. The 23
        ' handlers below repeat this rule for the other price boxes.
        If Not IsNumeric(TextBox54.Text) Then TextBox54.Text = "0" : TextBox54.SelectionStart = TextBox54.Text.Length
    End Sub

    Private Sub TextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.TextChanged
        If Not IsNumeric(TextBox56.Text) Then TextBox56.Text = "0" : TextBox56.SelectionStart = TextBox56.Text.Length
    End Sub

    Private Sub TextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.TextChanged
        If Not IsNumeric(TextBox55.Text) Then TextBox55.Text = "0" : TextBox55.SelectionStart = TextBox55.Text.Length
    End Sub

    Private Sub TextBox53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.TextChanged
        If Not IsNumeric(TextBox53.Text) Then TextBox53.Text = "0" : TextBox53.SelectionStart = TextBox53.Text.Length
    End Sub

    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        If Not IsNumeric(TextBox51.Text) Then TextBox51.Text = "0" : TextBox51.SelectionStart = TextBox51.Text.Length
    End Sub

    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged
        If Not IsNumeric(TextBox52.Text) Then TextBox52.Text = "0" : TextBox52.SelectionStart = TextBox52.Text.Length
    End Sub

    Private Sub TextBox60_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox60.TextChanged
        If Not IsNumeric(TextBox60.Text) Then TextBox60.Text = "0" : TextBox60.SelectionStart = TextBox60.Text.Length
    End Sub

    Private Sub TextBox62_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.TextChanged
        If Not IsNumeric(TextBox62.Text) Then TextBox62.Text = "0" : TextBox62.SelectionStart = TextBox62.Text.Length
    End Sub

    Private Sub TextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.TextChanged
        If Not IsNumeric(TextBox61.Text) Then TextBox61.Text = "0" : TextBox61.SelectionStart = TextBox61.Text.Length
    End Sub

    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged
        If Not IsNumeric(TextBox59.Text) Then TextBox59.Text = "0" : TextBox59.SelectionStart = TextBox59.Text.Length
    End Sub

    Private Sub TextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.TextChanged
        If Not IsNumeric(TextBox57.Text) Then TextBox57.Text = "0" : TextBox57.SelectionStart = TextBox57.Text.Length
    End Sub

    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.TextChanged
        If Not IsNumeric(TextBox58.Text) Then TextBox58.Text = "0" : TextBox58.SelectionStart = TextBox58.Text.Length
    End Sub

    Private Sub TextBox66_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox66.TextChanged
        If Not IsNumeric(TextBox66.Text) Then TextBox66.Text = "0" : TextBox66.SelectionStart = TextBox66.Text.Length
    End Sub

    Private Sub TextBox68_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox68.TextChanged
        If Not IsNumeric(TextBox68.Text) Then TextBox68.Text = "0" : TextBox68.SelectionStart = TextBox68.Text.Length
    End Sub

    Private Sub TextBox67_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67.TextChanged
        If Not IsNumeric(TextBox67.Text) Then TextBox67.Text = "0" : TextBox67.SelectionStart = TextBox67.Text.Length
    End Sub

    Private Sub TextBox65_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox65.TextChanged
        If Not IsNumeric(TextBox65.Text) Then TextBox65.Text = "0" : TextBox65.SelectionStart = TextBox65.Text.Length
    End Sub

    Private Sub TextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.TextChanged
        If Not IsNumeric(TextBox63.Text) Then TextBox63.Text = "0" : TextBox63.SelectionStart = TextBox63.Text.Length
    End Sub

    Private Sub TextBox64_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64.TextChanged
        If Not IsNumeric(TextBox64.Text) Then TextBox64.Text = "0" : TextBox64.SelectionStart = TextBox64.Text.Length
    End Sub

    Private Sub TextBox74_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox74.TextChanged
        If Not IsNumeric(TextBox74.Text) Then TextBox74.Text = "0" : TextBox74.SelectionStart = TextBox74.Text.Length
    End Sub

    Private Sub TextBox72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.TextChanged
        If Not IsNumeric(TextBox72.Text) Then TextBox72.Text = "0" : TextBox72.SelectionStart = TextBox72.Text.Length
    End Sub

    Private Sub TextBox73_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox73.TextChanged
        If Not IsNumeric(TextBox73.Text) Then TextBox73.Text = "0" : TextBox73.SelectionStart = TextBox73.Text.Length
    End Sub

    Private Sub TextBox71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71.TextChanged
        If Not IsNumeric(TextBox71.Text) Then TextBox71.Text = "0" : TextBox71.SelectionStart = TextBox71.Text.Length
    End Sub

    Private Sub TextBox69_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox69.TextChanged
        If Not IsNumeric(TextBox69.Text) Then TextBox69.Text = "0" : TextBox69.SelectionStart = TextBox69.Text.Length
    End Sub

    Private Sub TextBox70_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox70.TextChanged
        If Not IsNumeric(TextBox70.Text) Then TextBox70.Text = "0" : TextBox70.SelectionStart = TextBox70.Text.Length
    End Sub


    Private Sub Form4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the window; every other key is ignored.
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' The checkbox sets the Enabled state of six controls together: TextBox80 to TextBox82,
        ' ComboBox4 and both NumericUpDowns. Unchecking greys them out but leaves their values as
        ' they are.
        If CheckBox1.Checked = True Then
            TextBox80.Enabled = True
            TextBox81.Enabled = True
            TextBox82.Enabled = True
            ComboBox4.Enabled = True
            NumericUpDown1.Enabled = True
            NumericUpDown2.Enabled = True
        Else
            TextBox80.Enabled = False
            TextBox81.Enabled = False
            TextBox82.Enabled = False
            ComboBox4.Enabled = False
            NumericUpDown1.Enabled = False
            NumericUpDown2.Enabled = False
        End If
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' Changing either number forces ComboBox4 to its eleventh item (index 10). The combo needs
        ' at least eleven items, or this assignment throws.
        ComboBox4.SelectedIndex = 10
    End Sub

    Private Sub NumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown2.ValueChanged
        ComboBox4.SelectedIndex = 10
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Form18 opens modeless through its default instance, so this window stays usable while
        ' Form18 is open.
        Form18.Show()
    End Sub

    Private Sub ComboBox5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox5.SelectedIndexChanged
        ' Only the second item (index 1) enables Button12; every other index, including -1 when
        ' nothing is selected, disables it.
        If ComboBox5.SelectedIndex = 1 Then
            Button12.Enabled = True
        Else
            Button12.Enabled = False
        End If
    End Sub

    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        ' Each click applies the same PasswordChar assignment to all three fields, and no handler
        ' in this file sets it back.
        Me.TextBox4.PasswordChar = ""
        Me.TextBox5.PasswordChar = ""
        Me.TextBox83.PasswordChar = ""
    End Sub

    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        ' backupsett.cb is rewritten as the checkbox state ("True" or "False"), then "~", then the
        ' folder already stored as the file's second field. The file must exist and hold at least
        ' one "~", or ReadAllText or the (1) index throws. The old text is fully read before the
        ' write opens the file. Example: "False~D:\Backup" becomes "True~D:\Backup". A stored path
        ' that itself contains "~" is cut at that point, because only item 1 of the split is kept.
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\backupsett.cb", CheckBox14.Checked.ToString & "~" & My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\backupsett.cb").Split("~")(1), False)
    End Sub

    Private Sub Label110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label110.Click
        ' Only an OK result copies SelectedPath into TextBox84 and the file; Cancel leaves both
        ' as they are.
        If Form1.FolderBrowserDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        TextBox84.Text = Form1.FolderBrowserDialog1.SelectedPath
        ' The flag-first, folder-second order matches what the checkbox handler reads back with
        ' Split("~")(1). The dialog is Form1's instance, so its SelectedPath carries over between
        ' calls for as long as Form1 exists.
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\backupsett.cb", CheckBox14.Checked.ToString & "~" & Form1.FolderBrowserDialog1.SelectedPath, False)
    End Sub

End Class
