''' <summary>Form1's Load, the activation and licence, and Form1's other events.</summary>
Public Class LoadTests

    Private Shared ReadOnly Gc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")

    <Fact>
    Public Sub FirstStartWritesTheDefaultsAndAsksForActivation()
        Dialogs.Run(Sub()
                        ' An empty home: the folder other tests wrote is put back at the end.
                        If Directory.Exists(Gc & ".kept") Then Directory.Delete(Gc & ".kept", True)
                        ' A stale ".kept" folder from an earlier run is deleted on the line before
                        ' this one. Otherwise Directory.Move would throw, because its target must
                        ' not exist.
                        If Directory.Exists(Gc) Then Directory.Move(Gc, Gc & ".kept")
                        Dim f As New Form1()
                        f.Show()
                        Pump()
                        ' The defaults are eleven "~"-separated values. The fourth, "123", becomes
                        ' setting(3), which the other tests use as the password.
                        Assert.Equal("1000~500~800~123~123~1~1~1000~2000~3000~4000", File.ReadAllText(Path.Combine(Gc, "setting8.cb")))
                        Assert.Equal("123", f.setting(3))
                        Assert.Equal("تعریف نشده 4", f.customs(3).Split("~"c)(11))
                        ' consoles.cb starts with 13 fields. ConsoleReportResetNeedsThePassword
                        ' treats the first 12 as counters that reset to "0" and shows the 13th in
                        ' Label461.
                        Assert.Equal(13, File.ReadAllText(Path.Combine(Gc, "consoles.cb")).Split("~"c).Length)
                        Assert.Equal("`0", f.cnames(36))
                        ' No bought code: the window stays hidden behind the activation form.
                        Assert.Null(f.lice)
                        Assert.Equal(0.0, f.Opacity)
                        ' Timer1 stays stopped while no edition is chosen.
                        ' DemoCodeOpensTheDemoEdition shows it running once one is chosen.
                        Assert.False(f.Timer1.Enabled)
                        Assert.True(My.MyProject.Forms.Form6.Visible)
                        ' Only the first three tab pages are checked. The start buttons are
                        ' counted only inside each page's group boxes, so a button placed directly
                        ' on a page would not count towards the 12.
                        For Each page As TabPage In f.TabControl1.TabPages.Cast(Of TabPage)().Take(3)
                            Assert.Equal(12, page.Controls.OfType(Of GroupBox)().SelectMany(Function(g) g.Controls.OfType(Of Button)()).Count(Function(b) b.Text = "شروع"))
                        Next
                        My.MyProject.Forms.Form6.Close()
                        f.Dispose()
                        ' The folder created by this run is deleted before the kept one is moved
                        ' back, because Directory.Move cannot overwrite an existing directory.
                        If Directory.Exists(Gc & ".kept") Then
                            Directory.Delete(Gc, True)
                            Directory.Move(Gc & ".kept", Gc)
                        End If
                    End Sub)
    End Sub

    <Fact>
    Public Sub DemoCodeOpensTheDemoEdition()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Dim f = My.MyProject.Forms.Form6
                        f.Show()
                        ' Typing "demo" and clicking Button1 chooses the demo edition. The test
                        ' expects the demo-edition message, lice set to "demo", Label572 shown,
                        ' GroupBox53 disabled, the window visible with Timer1 running, and no
                        ' licence file written.
                        f.TextBox2.Text = "demo"
                        f.Button1.PerformClick()
                        Assert.Contains("نسخه نمایشی", Messages)
                        Assert.Equal("demo", main.lice)
                        Assert.True(main.Label572.Visible)
                        Assert.False(main.GroupBox53.Enabled)
                        Assert.Equal(1.0, main.Opacity)
                        Assert.True(main.Timer1.Enabled)
                        Assert.False(File.Exists(Path.Combine(Gc, "license.cb")))
                        ' The other tests drive the window as it stands before the choice of edition.
                        main.lice = Nothing
                        ' These controls are re-enabled one by one. Any further control that the
                        ' demo edition disables has to be added to this list, or later tests
                        ' driving the shared main window will find it disabled.
                        For Each c As Control In {main.TabControl2.TabPages(0), main.TabControl2.TabPages(1), main.TextBox29, main.TextBox32, main.GroupBox53, main.GroupBox39, main.TextBox4}
                            c.Enabled = True
                        Next
                    End Sub)
    End Sub

    <Fact>
    Public Sub WrongActivationCodeIsRefused()
        Dialogs.Run(Sub()
                        ShowMain()
                        ' Deleting license.cb first makes Form6 open as it does for an unactivated
                        ' copy.
                        If File.Exists(Path.Combine(Gc, "license.cb")) Then File.Delete(Path.Combine(Gc, "license.cb"))
                        Dim f = My.MyProject.Forms.Form6
                        f.Show()
                        Pump()
                        ' TextBox1's request code is checked only for its shape: six upper-case
                        ' letters or digits, then two dash-separated numbers.
                        Assert.Matches("^[A-Z0-9]{6}-\d+-\d+$", f.TextBox1.Text)
                        f.TextBox2.Text = "1234-5678"
                        f.Button1.PerformClick()
                        f.TextBox2.Text = "abc"
                        f.Button1.PerformClick()
                        ' Both a dashed numeric code and plain text are refused. Messages must
                        ' hold exactly those two "invalid code" messages, in that order, and
                        ' nothing else.
                        Assert.Equal({"کد نامعتبر است", "کد نامعتبر است"}, Messages.ToArray())
                        Assert.False(File.Exists(Path.Combine(Gc, "license.cb")))
                        Assert.True(f.Visible)
                        f.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub LicenceMenusWithoutABoughtCode()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        ' With lice set to "demo" and no licence file, ToolStripMenuItem8 and
                        ' PictureBox148 show no message at all, while the transfer item then shows
                        ' exactly one.
                        main.lice = "demo"
                        If File.Exists(Path.Combine(Gc, "license.cb")) Then File.Delete(Path.Combine(Gc, "license.cb"))
                        main.ToolStripMenuItem8.PerformClick()
                        Click(main.PictureBox148)
                        Assert.Empty(Messages)
                        main.انتقالکدفعالسازToolStripMenuItem.PerformClick()
                        Assert.StartsWith("کاربر گرامی : امکان انتقال کد فعال ساز", Messages.Single())
                        ' Timer4 counts days only for a bought "ultim" code.
                        File.WriteAllText(Path.Combine(Gc, "em.cb"), "")
                        ' Timer4 is run briefly at 20 ms, then set back to 3600000 ms so it does
                        ' not keep firing during later tests. em.cb must still be empty, because
                        ' the edition is not "ultim".
                        main.Timer4.Interval = 20
                        main.Timer4.Start()
                        Pump()
                        main.Timer4.Interval = 3600000
                        Assert.Equal("", File.ReadAllText(Path.Combine(Gc, "em.cb")))
                        ' Upgrade: Yes opens the activation form, whose Button2 then only closes it.
                        Answers.Enqueue(DialogResult.Yes)
                        main.ارتقToolStripMenuItem.PerformClick()
                        Pump()
                        Dim f = My.MyProject.Forms.Form6
                        ' upgrade is 1 while the activation form is open for the upgrade. It is
                        ' put back to 0 by hand after Button2 closes the form.
                        Assert.Equal(1, main.upgrade)
                        Assert.True(f.Visible)
                        f.Button2.PerformClick()
                        Assert.False(f.Visible)
                        main.upgrade = 0
                        ' ToolStripMenuItem1 opens Form12, as the update menu does in FormsCTests.
                        main.ToolStripMenuItem1.PerformClick()
                        Assert.True(My.MyProject.Forms.Form12.Visible)
                        My.MyProject.Forms.Form12.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub SnackItemsAreAddedEditedAndRemoved()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        main.TabControl1.SelectedTab = main.TabPage8
                        main.TabControl2.SelectedTab = main.TabPage10
                        ' TextBox24 drops "-" and "~", the separators of kala.cb's "name - price~"
                        ' entries, so "چای-~" becomes "چای". TextBox25 turns the non-numeric "x"
                        ' into "0".
                        main.TextBox24.Text = "چای-~"
                        main.TextBox25.Text = "x"
                        Assert.Equal("چای", main.TextBox24.Text)
                        Assert.Equal("0", main.TextBox25.Text)
                        main.TextBox25.Text = "3000"
                        main.Button47.PerformClick()
                        ' Button47 appends the new item at the end of kala.cb.
                        Assert.EndsWith("~چای - 3000~", File.ReadAllText(Path.Combine(Gc, "kala.cb")))
                        main.TabControl2.SelectedTab = main.TabPage9
                        ' Clicking Button45 twice on the last item adds it twice, so TextBox9
                        ' shows 2 × 3000 = 6000. Button46 then removes basket item 0, leaving
                        ' 3000.
                        main.ListBox9.SelectedIndex = main.ListBox9.Items.Count - 1
                        main.Button45.PerformClick()
                        main.Button45.PerformClick()
                        Assert.Equal("6000", main.TextBox9.Text)
                        main.ListBox10.SelectedIndex = 0
                        main.Button46.PerformClick()
                        Assert.Equal("3000", main.TextBox9.Text)
                        main.TabControl2.SelectedTab = main.TabPage10
                        main.ListBox11.SelectedIndex = main.ListBox11.Items.Count - 1
                        main.TextBox24.Text = "قهوه"
                        main.TextBox25.Text = "4000"
                        ' Button49 edits the selected last item in place, so the file now ends
                        ' with the new name and price instead of the old ones.
                        main.Button49.PerformClick()
                        Assert.EndsWith("~قهوه - 4000~", File.ReadAllText(Path.Combine(Gc, "kala.cb")))
                        main.ListBox11.SelectedIndex = main.ListBox11.Items.Count - 1
                        ' Button48 asks before deleting, and the queued Yes confirms. With no item
                        ' selected (index -1), it shows the "select the item" message instead.
                        Answers.Enqueue(DialogResult.Yes)
                        main.Button48.PerformClick()
                        Assert.DoesNotContain("قهوه", File.ReadAllText(Path.Combine(Gc, "kala.cb")))
                        main.ListBox11.SelectedIndex = -1
                        main.Button48.PerformClick()
                        Assert.Contains("کالای مورد نظر را انتخاب نمایید", Messages)
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub WalletChargeBecomesTheCustomersCredit()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        main.TabControl1.SelectedIndex = 0
                        ' Selecting tab 0 first makes the move to tab 3 a real change. A
                        ' TabControl raises no selection change when its index is set to the value
                        ' it already has.
                        main.TabControl1.SelectedIndex = 3
                        Dim code = main.Label365.Text
                        main.TextBox2.Text = "Wallet"
                        main.TextBox3.Text = "Owner"
                        main.TextBox4.Text = "0912"
                        Answers.Enqueue(DialogResult.Yes)
                        main.Button37.PerformClick()
                        ' The password is queued before tab 4 is selected, so it is already
                        ' waiting when opening that tab asks for it.
                        Inputs.Enqueue(main.setting(3))
                        main.TabControl1.SelectedIndex = 4
                        main.ComboBox1.SelectedIndex = -1
                        main.TextBox27.Text = "5000"
                        main.Button50.PerformClick()
                        Assert.Contains("ابتدا مشتری را انتخاب نمایید", Messages)
                        main.ComboBox1.SelectedIndex = main.ComboBox1.Items.IndexOf("Wallet Owner")
                        ' The day's cash file is named without zero padding. Its total is read
                        ' before the charge so the check holds whatever the day already contains,
                        ' and a missing file counts as 0.
                        Dim day = Path.Combine(Gc, Now.Year & "-" & Now.Month & "-" & Now.Day & "-naghd.cb")
                        Dim cash = If(File.Exists(day), Val(File.ReadAllText(day)), 0)
                        main.TextBox27.Text = "5000"
                        main.Button50.PerformClick()
                        Assert.Equal("5000", main.Label435.Text)
                        ' The 5000 charge is stored in bedehkar.cb as the customer's code with
                        ' -5000, a negative debt. Label435 shows 5000 and the day's cash grows by
                        ' 5000.
                        Assert.Contains(code & "`-5000", File.ReadAllText(Path.Combine(Gc, "bedehkar.cb")).Split("~"c))
                        Assert.Equal(cash + 5000, Val(File.ReadAllText(day)))
                        Assert.Equal("0", main.TextBox27.Text)
                        main.TabControl1.SelectedIndex = 0
                        ' Started again, the program shows the day's cash and the customer count.
                        Dim again As New Form1()
                        again.Show()
                        Pump()
                        Assert.Equal(File.ReadAllText(day), again.Label397.Text)
                        ' Label396 is expected to equal users.cb's "~" field count minus 2,
                        ' leaving out the leading entry and the trailing empty field.
                        Assert.Equal((File.ReadAllText(Path.Combine(Gc, "users.cb")).Split("~"c).Length - 2).ToString, again.Label396.Text)
                        Assert.Contains("Wallet Owner-" & code, File.ReadAllText(Path.Combine(Gc, "users.cb")))
                        ' Dispose frees only the second window; the shared main window is left as
                        ' it was.
                        again.Dispose()
                    End Sub)
    End Sub

    <Fact>
    Public Sub ConsoleReportResetNeedsThePassword()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        ' The first queued password is used when tab 5 opens. Each Button51 click
                        ' then takes a Yes answer and a password: "wrong" is refused, and the
                        ' correct one performs the reset.
                        Inputs.Enqueue(main.setting(3))
                        main.TabControl1.SelectedIndex = 5
                        Answers.Enqueue(DialogResult.Yes)
                        Inputs.Enqueue("wrong")
                        main.Button51.PerformClick()
                        Assert.Contains("رمز صحیح نیست", Messages)
                        Answers.Enqueue(DialogResult.Yes)
                        Inputs.Enqueue(main.setting(3))
                        main.Button51.PerformClick()
                        Dim consoles = File.ReadAllText(Path.Combine(Gc, "consoles.cb")).Split("~"c)
                        ' After the reset, the first 12 fields of consoles.cb are "0", the 13th is
                        ' shown in Label461, and Label531 shows "0".
                        Assert.Equal(Enumerable.Repeat("0", 12), consoles.Take(12))
                        Assert.Equal(consoles(12), main.Label461.Text)
                        Assert.Equal("0", main.Label531.Text)
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub SalesReportTabsAndStationReminders()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        main.TabControl1.SelectedTab = main.TabPage8
                        main.TabControl2.SelectedTab = main.TabPage9
                        main.TextBox9.Text = "2500"
                        main.RadioButton1.Checked = True
                        ' With RadioButton1 checked, Button44 records a 2500 sale taken from
                        ' TextBox9.
                        main.Button44.PerformClick()
                        main.TabControl2.SelectedTab = main.TabPage11
                        ' ListBox7 is cleared so that only the refill appears in it. Switching to
                        ' TabPage13 and back to TabPage12 causes that refill.
                        main.ListBox7.Items.Clear()
                        main.TabControl3.SelectedTab = main.TabPage13
                        main.TabControl3.SelectedTab = main.TabPage12
                        Assert.Equal(File.ReadAllText(Path.Combine(Gc, "khadamatvijeh.cb")), main.Label418.Text)
                        Assert.StartsWith("2500 Toman", main.ListBox7.Items(main.ListBox7.Items.Count - 1).ToString)
                        ' Messages is cleared first, so Single proves that selecting the report
                        ' line shows exactly its own text as a message.
                        Messages.Clear()
                        main.ListBox7.SelectedIndex = main.ListBox7.Items.Count - 1
                        Assert.Equal(main.ListBox7.SelectedItem.ToString, Messages.Single())
                        Inputs.Enqueue("charger")
                        ' PictureBox297 takes the queued input as station 2's note. note(2) is
                        ' then cleared so later tests see no note.
                        Click(main.PictureBox297)
                        Assert.Equal("charger", main.note(2))
                        main.note(2) = ""
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

End Class
