''' <summary>Forms 16, 17, 18, 20, LoginForm1 and AboutBox1, opened the way Form1 and Form4 open them.</summary>
Public Class FormsBTests

    ''' <summary>
    ''' Every file the tests write or read lives under the "Game Club" folder in My Documents.
    ''' </summary>
    Private Shared ReadOnly Gc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")

    <Fact>
    Public Sub Form16TransferDisablesTheActivation()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        ' The licence file and the registry value are set up first so the test can
                        ' later check that showing Form16 removes both; their contents are used as
                        ' given.
                        File.WriteAllText(Path.Combine(Gc, "license.cb"), "a-11-b-22-s3")
                        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MicrosoftM", "3%0$'1%", Microsoft.Win32.RegistryValueKind.String)
                        ' Unactivated, the menu only says that transfer is in the professional edition.
                        main.انتقالکدفعالسازToolStripMenuItem.PerformClick()
                        Pump()
                        ' Only the professional-edition phrase is looked for inside the collected
                        ' messages. The licence file must still exist afterwards, because this
                        ' menu path on its own transfers nothing.
                        Assert.Contains(Messages, Function(m) m.Contains("نسخه حرفه ای"))
                        Assert.True(File.Exists(Path.Combine(Gc, "license.cb")))
                        ' Form16, as the menu shows it after a Yes in that edition.
                        Dim f = My.MyProject.Forms.Form16
                        f.Show()
                        Pump()
                        Assert.True(f.Visible)
                        ' TextBox2 is expected to hold the licence text even though the file is
                        ' gone once the form is shown.
                        Assert.Equal("a-11-b-22-s3", f.TextBox2.Text)
                        Assert.Equal("29", f.TextBox3.Text)
                        Assert.False(File.Exists(Path.Combine(Gc, "license.cb")))
                        ' With Nothing as the default, GetValue returns Nothing when the value
                        ' name is absent, so Null here means the value was deleted rather than
                        ' blanked.
                        Assert.Null(Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MicrosoftM", Nothing))
                        f.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form17ListsTheMailedReports()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        File.WriteAllText(Path.Combine(Gc, "mailcounter.cb"), "2")
                        ' Each log line holds time, subject and address separated by "~", one
                        ' report per CRLF line. The counter file holds 2, which Label1 is expected
                        ' to end with.
                        File.WriteAllText(Path.Combine(Gc, "maillog.cb"), "1/1/2026 10:00~report 0~boss@club.test" & vbCrLf & "1/1/2026 11:00~report 1~boss@club.test" & vbCrLf)
                        main.گزارشایمیلهایارسالیبهمدیرToolStripMenuItem.PerformClick()
                        Pump()
                        Dim f = My.MyProject.Forms.Form17
                        Assert.EndsWith("2", f.Label1.Text)
                        Assert.Equal(2, f.ListView1.Items.Count)
                        ' Item 1 is the second log line and SubItems(1) is its subject, so the
                        ' list keeps the file's order.
                        Assert.Equal("report 1", f.ListView1.Items(1).SubItems(1).Text)
                        f.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form18SetsAStationsDefaultDevice()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Dim settings = My.MyProject.Forms.Form4
                        settings.Show()
                        ' Choosing index 1 in ComboBox5 and clicking Button12 on the open Form4
                        ' brings up Form18. The settings form stays open until the end.
                        settings.ComboBox5.SelectedIndex = 1
                        settings.Button12.PerformClick()
                        Pump()
                        Dim f = My.MyProject.Forms.Form18
                        f.ComboBox1.SelectedIndex = 1
                        f.ComboBox2.SelectedIndex = 1
                        f.Button1.PerformClick()
                        ' Both the in-memory cnames(2) and the third "~" field of cnames.cb are
                        ' checked, so Button1 must update the array and the file alike.
                        Assert.Equal("PS 4`1", main.cnames(2))
                        Assert.Equal("PS 4`1", File.ReadAllText(Path.Combine(Gc, "cnames.cb")).Split("~"c)(2))
                        f.Close()
                        settings.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form20ListsNamePhoneAndDebt()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        ' users.cb entries are name-code-phone, separated by "~", with a leading
                        ' "a-100-1" entry and a trailing empty one. bedehkar.cb pairs each code
                        ' with its debt using a backquote.
                        File.WriteAllText(Path.Combine(Gc, "users.cb"), "a-100-1~Ali Rezaei-101-0912~Sara Ahmadi-102-0935~")
                        File.WriteAllText(Path.Combine(Gc, "bedehkar.cb"), "0`0~101`7000~102`0")
                        main.گزارشگیریناموتلفنوبدهیمشتریانToolStripMenuItem.PerformClick()
                        Pump()
                        Dim row = My.MyProject.Forms.Form20.ListView1.Items(0)
                        ' Row 0 joins Ali's name and phone from users.cb with the debt 7000 stored
                        ' under code 101. Only two rows are expected, so neither the leading entry
                        ' nor the empty trailing one is listed.
                        Assert.Equal({"Ali Rezaei", "0912", "7000"}, row.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray())
                        Assert.Equal(2, My.MyProject.Forms.Form20.ListView1.Items.Count)
                        My.MyProject.Forms.Form20.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub LoginForm1RightPasswordUnlocks()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        ' Lock followed by Open brings up LoginForm1 with Cancel hidden, so the
                        ' password is the only way back in.
                        main.LockToolStripMenuItem.PerformClick()
                        main.OpenToolStripMenuItem.PerformClick()
                        Pump()
                        Dim f = My.MyProject.Forms.LoginForm1
                        Assert.False(f.Cancel.Visible)
                        ' setting(3) is the password typed here. Afterwards, an Opacity of 1 and a
                        ' passloc of 0 show that the main window is unlocked.
                        f.PasswordTextBox.Text = main.setting(3)
                        f.OK.PerformClick()
                        Assert.Equal(1.0, main.Opacity)
                        Assert.Equal(0, main.passloc)
                    End Sub)
    End Sub

    <Fact>
    Public Sub LoginForm1WrongPasswordIsRefused()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        main.LockToolStripMenuItem.PerformClick()
                        main.OpenToolStripMenuItem.PerformClick()
                        Pump()
                        Dim f = My.MyProject.Forms.LoginForm1
                        ' Appending "x" makes the password wrong. The test expects the "password
                        ' is not correct" message, an Opacity of 0, a passloc of 1, and the login
                        ' form still open.
                        f.PasswordTextBox.Text = main.setting(3) & "x"
                        f.OK.PerformClick()
                        Assert.Contains("رمز صحیح نیست", Messages)
                        Assert.Equal(0.0, main.Opacity)
                        Assert.Equal(1, main.passloc)
                        Assert.True(f.Visible)
                        f.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub AboutBox1ShowsTheAssemblyInfo()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        main.AboutToolStripMenuItem.PerformClick()
                        Pump()
                        Dim f = My.MyProject.Forms.AboutBox1
                        Assert.True(f.Visible)
                        ' Only the "Version " prefix is checked, so the number after it may
                        ' change.
                        Assert.StartsWith("Version ", f.LabelVersion.Text)
                        f.OKButton.PerformClick()
                        Assert.False(f.Visible)
                    End Sub)
    End Sub

End Class
