''' <summary>Jobs 2 and 4 to 8: a station's session from Form2 to Form3, extra controllers, the snack basket.</summary>
Public Class SessionTests

    Private Shared ReadOnly Gc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")

    Private Shared Function Main() As Form1
        Dim f = My.MyProject.Forms.Form1
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>The day's file the program names year-month-day-kind.cb.</summary>
    Private Shared Function Day(ByVal kind As String) As String
        Return Path.Combine(Gc, Date.Now.Year & "-" & Date.Now.Month & "-" & Date.Now.Day & "-" & kind & ".cb")
    End Function

    Private Shared Function Number(ByVal name As String) As Integer
        Return If(File.Exists(name), CInt(Val(File.ReadAllText(name))), 0)
    End Function

    ''' <summary>Registers "Ali Test" on the add-customer tab and gives back the new code.</summary>
    Private Shared Function NewCustomer(ByVal main As Form1) As String
        main.TabControl1.SelectedIndex = 3
        Dim code = main.Label365.Text
        main.TextBox2.Text = "Ali"
        main.TextBox3.Text = "Test"
        main.TextBox4.Text = "0912"
        Answers.Enqueue(DialogResult.Yes)
        main.Button37.PerformClick()
        main.TabControl1.SelectedIndex = 0
        Return code
    End Function

    ''' <summary>Clicks a station's button and starts a PS 4 session in mode 2 at the given preset.</summary>
    Private Shared Function Start(ByVal station As Button, ByVal code As String, ByVal hours As Integer, ByVal minutes As Integer, Optional ByVal prepaid As String = "0") As Form2
        station.PerformClick()
        Pump()
        Dim f = My.MyProject.Forms.Form2
        If code <> "0" Then
            f.CheckBox1.Checked = False
            f.TextBox1.Text = code
        End If
        f.RadioButton2.Checked = True
        f.NumericUpDown1.Value = hours
        f.NumericUpDown2.Value = minutes
        f.TextBox2.Text = prepaid
        f.Button1.PerformClick()
        Pump()
        Return f
    End Function

    Private Shared Function Close(ByVal station As Button) As Form3
        station.PerformClick()
        Pump()
        Return My.MyProject.Forms.Form3
    End Function

    Private Shared Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Sub Key(ByVal f As Form, ByVal k As Keys)
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    <Fact>
    Public Sub Form2StartsASessionForACustomer()
        Dialogs.Run(Sub()
                        Dim main = SessionTests.Main()
                        Dim code = NewCustomer(main)
                        main.Button2.PerformClick()
                        Pump()
                        Assert.False(main.Enabled)
                        Dim f = My.MyProject.Forms.Form2
                        Assert.Equal("دستگاه شماره 2", f.Label1.Text)
                        f.CheckBox1.Checked = False
                        f.TextBox1.Text = code
                        f.TextBox1.Focus()
                        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TextBox1, {New KeyPressEventArgs(ChrW(Keys.Return))})
                        Assert.Equal("Ali Test", f.ComboBox1.SelectedItem)
                        f.RadioButton2.Checked = True
                        f.ComboBox2.SelectedIndex = 2
                        f.NumericUpDown1.Value = 1
                        f.NumericUpDown2.Value = 30
                        f.TextBox2.Text = "2000"
                        f.Button1.PerformClick()
                        Pump()
                        Assert.True(main.Enabled)
                        Assert.False(f.Visible)
                        Assert.Equal("پایان", main.Button2.Text)
                        Assert.Equal("کد مشتری " & code, main.Label24.Text)
                        Assert.Equal("نام : Ali Test", main.Label23.Text)
                        Assert.Equal("3", main.Label13.Text)
                        Assert.Equal("PS 4", main.Label537.Text)
                        Assert.Equal({1, 1, 30, 2000}, {main.onof(2), main.hour(2), main.minute(2), main.pishpardakht(2)})
                        Assert.StartsWith("PS 4~3~", File.ReadAllText(Path.Combine(Gc, "temp", "2.tmp")))
                        Assert.EndsWith("~Ali Test", File.ReadAllText(Path.Combine(Gc, "temp", "2.tmp")))
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form2RefusesAnUnknownCodeAndGivesBackForm1()
        Dialogs.Run(Sub()
                        Dim main = SessionTests.Main()
                        main.Button5.PerformClick()
                        Pump()
                        Dim f = My.MyProject.Forms.Form2
                        f.CheckBox1.Checked = False
                        f.TextBox1.Text = "abc"
                        Assert.Equal("", f.TextBox1.Text)
                        f.TextBox1.Text = "99999"
                        f.Button1.PerformClick()
                        Assert.Contains("کاربری با این کد وجود ندارد", Messages)
                        Assert.Equal("", f.TextBox1.Text)
                        Assert.False(main.Enabled)
                        Key(f, Keys.Escape)
                        Assert.True(main.Enabled)
                        Assert.Equal("شروع", main.Button5.Text)
                        main.Button5.PerformClick()
                        Pump()
                        My.MyProject.Forms.Form2.Button2.PerformClick()
                        Assert.True(main.Enabled)
                        Assert.Equal(0, main.onof(5))
                    End Sub)
    End Sub

    <Fact>
    Public Sub ExtraControllerIsChargedIntoTheDaysCash()
        Dialogs.Run(Sub()
                        Dim main = SessionTests.Main()
                        Dim before = Number(Day("naghd"))
                        main.CheckBox2.Checked = True
                        Pump(1300)
                        Assert.NotEqual("0", main.Label12.Text)
                        main.minute2(1) = 29
                        main.second2(1) = 59
                        Pump(1300)
                        Assert.StartsWith("0 : 30 : ", main.Label12.Text)
                        main.CheckBox2.Checked = False
                        ' 30 minutes at setting(1) = 500 an hour is 250, rounded up to 300.
                        Assert.Contains("300", Messages.Single())
                        Assert.Equal(before + 300, Number(Day("naghd")))
                        Assert.Equal((before + 300).ToString, main.Label397.Text)
                        Assert.Equal("0", main.Label12.Text)
                    End Sub)
    End Sub

End Class
