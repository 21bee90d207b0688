''' <summary>The settings (Form4), the customers' report (Form20) and the tray, hide and lock, from Form1's menus.</summary>
Public Class SettingsTests

    Private Shared ReadOnly Gc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")

    ''' <summary>The settings menu item, behind the password pw2.</summary>
    Private Shared Function OpenSettings(ByVal main As Form1) As Form4
        ' The password is queued before the click so that the prompt the settings menu raises
        ' finds its answer; test 59 shows that a wrong one keeps Form4 closed.
        Inputs.Enqueue(main.pw2)
        main.ToolStripMenuItem7.PerformClick()
        ' Messages are pumped so that Form4, opened by the click, is up before its default
        ' instance is returned.
        Pump()
        Return My.MyProject.Forms.Form4
    End Function

    ''' <summary>
    ''' The path to the folder under My Documents where the program keeps its .cb files; the tests
    ''' read those files directly to check what was written.
    ''' </summary>
    <Fact>
    Public Sub SettingsAreSavedAndReadBack()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Dim f = OpenSettings(main)
                        Assert.True(f.Visible)
                        ' TextBox22 shows setting(0), the first field of the saved settings.
                        Assert.Equal(main.setting(0), f.TextBox22.Text)
                        Dim password = f.TextBox4.Text, print = f.ComboBox3.SelectedIndex
                        f.TextBox22.Text = "7000"
                        f.TextBox4.Text = "4321"
                        f.TextBox75.Text = "Wii"
                        ' TextBox75 names tab page 8 as the text changes, before anything is
                        ' saved.
                        Assert.Equal("Wii", f.TabControl1.TabPages(8).Text)
                        f.TextBox79.Text = "Club X"
                        f.ComboBox3.SelectedIndex = 1
                        f.CheckBox1.Checked = True
                        f.TextBox82.Text = "boss@club.test"
                        f.ComboBox4.SelectedIndex = 1
                        f.CheckBox14.Checked = True
                        f.Button1.PerformClick()
                        Assert.Contains("تنظیمات جدید ذخیره شد", Messages)
                        Assert.True(f.IsDisposed)
                        ' Only TextBox22 changed among the first two fields, so setting(1) keeps
                        ' 500.
                        Assert.Equal({"7000", "500"}, main.setting.Take(2).ToArray())
                        Assert.Equal("4321", main.setting(3))
                        ' The new name lands in field 11 of customs(0), a "~"-separated record.
                        Assert.Equal("Wii", main.customs(0).Split("~"c)(11))
                        ' prisetting holds the club name and the print choice's index as text.
                        Assert.Equal({"Club X", "1"}, main.prisetting)
                        Assert.Equal({"boss@club.test", "True"}, {main.mailset(2), main.mailset(6)})
                        ' With ComboBox4 at index 1 and CheckBox14 checked, Timer5 runs every
                        ' 7,200,000 ms, which is two hours.
                        Assert.Equal(7200000, main.Timer5.Interval)
                        ' backupsett.cb begins with "True~" after saving with the boxes checked,
                        ' and with "False~" once they are cleared at 55.
                        Assert.StartsWith("True~", File.ReadAllText(Path.Combine(Gc, "backupsett.cb")))
                        ' Opened again, the page shows what was saved; then the old values go back.
                        f = OpenSettings(main)
                        Assert.Equal({"7000", "4321", "Wii", "Club X", "boss@club.test"}, {f.TextBox22.Text, f.TextBox4.Text, f.TextBox75.Text, f.TextBox79.Text, f.TextBox82.Text})
                        Assert.True(f.CheckBox1.Checked And f.CheckBox14.Checked)
                        Assert.Equal(1, f.ComboBox4.SelectedIndex)
                        ' The captured password and print choice are saved back so that the
                        ' settings files left in the shared Game Club folder match what the other
                        ' tests expect.
                        f.TextBox4.Text = password
                        f.ComboBox3.SelectedIndex = print
                        f.CheckBox1.Checked = False
                        f.CheckBox14.Checked = False
                        f.Button1.PerformClick()
                        Assert.Equal(password, main.setting(3))
                        ' With CheckBox14 cleared, saving leaves Timer5 stopped.
                        Assert.False(main.Timer5.Enabled)
                        Assert.StartsWith("False~", File.ReadAllText(Path.Combine(Gc, "backupsett.cb")))
                    End Sub)
    End Sub

    <Fact>
    Public Sub SettingsRefuseAWrongPasswordAndNonNumericRates()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        ' Appending "x" to pw2 makes the answer wrong.
                        Inputs.Enqueue(main.pw2 & "x")
                        main.ToolStripMenuItem7.PerformClick()
                        Pump()
                        Assert.Contains("رمز ورود اشتباه است", Messages)
                        Assert.False(My.MyProject.Forms.Form4.Visible)
                        Dim f = OpenSettings(main)
                        f.TextBox22.Text = "7a"
                        ' Non-numeric text is replaced by "0" as soon as it is typed.
                        Assert.Equal("0", f.TextBox22.Text)
                        ' Closing without Button1 leaves the saved settings untouched.
                        f.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub ResetAsksTwiceThenRewritesTheDefaults()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Dim f = OpenSettings(main)
                        f.TextBox22.Text = "9000"
                        f.Button1.PerformClick()
                        f = OpenSettings(main)
                        ' A Yes followed by a No backs out of the reset, so setting.cb still
                        ' starts with the 9000 saved above.
                        Answers.Enqueue(DialogResult.Yes)
                        Answers.Enqueue(DialogResult.No)
                        f.Button6.PerformClick()
                        Assert.StartsWith("9000~", File.ReadAllText(Path.Combine(Gc, "setting.cb")))
                        ' Two Yes answers rewrite setting.cb and users.cb with the defaults, then
                        ' close the program.
                        Answers.Enqueue(DialogResult.Yes)
                        Answers.Enqueue(DialogResult.Yes)
                        f.Button6.PerformClick()
                        Pump()
                        Assert.Equal("1000~500~800~123~123~1~1~1000~2000~3000~4000", File.ReadAllText(Path.Combine(Gc, "setting.cb")))
                        Assert.Equal("a-100-1~", File.ReadAllText(Path.Combine(Gc, "users.cb")))
                        Assert.Contains("هم اکنون نرم افزار به صورت خودکار بسته خواهد شد ، مجدد اجرا فرمایید", Messages)
                        ' The reset disposes the main form after its closing message.
                        Assert.True(main.IsDisposed)
                    End Sub)
    End Sub

    <Fact>
    Public Sub CustomersReportListsANewCustomer()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        ' Tab 3 holds the customer fields that Button37 adds from once the Yes is
                        ' answered.
                        main.TabControl1.SelectedIndex = 3
                        main.TextBox2.Text = "Reza"
                        main.TextBox3.Text = "Karimi"
                        main.TextBox4.Text = "0912"
                        Answers.Enqueue(DialogResult.Yes)
                        main.Button37.PerformClick()
                        main.گزارشگیریناموتلفنوبدهیمشتریانToolStripMenuItem.PerformClick()
                        Pump()
                        ' Each row's subitems are joined with "|" so that whole rows can be
                        ' compared as strings.
                        Dim rows = My.MyProject.Forms.Form20.ListView1.Items.Cast(Of ListViewItem)().Select(Function(r) String.Join("|", r.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))).ToList()
                        ' The row reads first and last name, phone, then a debt of 0 for a new
                        ' customer.
                        Assert.Contains("Reza Karimi|0912|0", rows)
                        My.MyProject.Forms.Form20.Close()
                        ' Tab 0 is selected again so that later tests start from the first tab.
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub HiddenWindowComesBackThroughTheLogin()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        ' Clicking PictureBox37 hides the main window.
                        Click(main.PictureBox37)
                        Assert.False(main.Visible)
                        main.LockToolStripMenuItem.PerformClick()
                        ' Once the window is locked, Open from the tray menu does not show it
                        ' until the login succeeds.
                        main.OpenToolStripMenuItem.PerformClick()
                        Pump()
                        Assert.False(main.Visible)
                        Dim f = My.MyProject.Forms.LoginForm1
                        ' The login takes the password saved in setting(3).
                        f.PasswordTextBox.Text = main.setting(3)
                        f.OK.PerformClick()
                        Assert.True(main.Visible)
                        Assert.False(f.Visible)
                    End Sub)
    End Sub

End Class
