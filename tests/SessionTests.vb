''' <summary>A station's session from Form2 to Form3, extra controllers, the snack basket.</summary>
Public Class SessionTests

    Private Shared ReadOnly Gc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")

    ''' <summary>The day's file the program names year-month-day-kind.cb.</summary>
    Private Shared Function Day(ByVal kind As String) As String
        ' Months and days are written without a leading zero, so month 3 gives "3" rather than
        ' "03".
        Return Path.Combine(Gc, Date.Now.Year & "-" & Date.Now.Month & "-" & Date.Now.Day & "-" & kind & ".cb")
    End Function

    Private Shared Function Number(ByVal name As String) As Integer
        ' Val reads only the leading number, so trailing text is ignored. A missing file counts as
        ' 0.
        Return If(File.Exists(name), CInt(Val(File.ReadAllText(name))), 0)
    End Function

    ''' <summary>Registers "Ali Test" on the add-customer tab and gives back the new code.</summary>
    Private Shared Function NewCustomer(ByVal main As Form1) As String
        main.TabControl1.SelectedIndex = 3
        ' Label365 is read before Button37 is clicked so the test knows the code the new customer
        ' receives. The queued Yes confirms the registration.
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
        ' A code of "0" leaves CheckBox1 as it is, which makes a walk-in session. Any other code
        ' unchecks the box and types the code.
        If code <> "0" Then
            f.CheckBox1.Checked = False
            f.TextBox1.Text = code
        End If
        ' RadioButton2 selects mode 2. The two NumericUpDowns set the preset hours and minutes,
        ' and TextBox2 sets the prepayment.
        f.RadioButton2.Checked = True
        f.NumericUpDown1.Value = hours
        f.NumericUpDown2.Value = minutes
        f.TextBox2.Text = prepaid
        f.Button1.PerformClick()
        Pump()
        Return f
    End Function

    Private Shared Function Close(ByVal station As Button) As Form3
        ' Clicking a station that is in use opens Form3, its closing bill, so Close must follow a
        ' Start on the same button.
        station.PerformClick()
        Pump()
        Return My.MyProject.Forms.Form3
    End Function

    Private Shared Sub Key(ByVal f As Form, ByVal k As Keys)
        ' OnKeyDown is protected, so it is called through reflection to deliver a key to the form
        ' without focus or real input. Escape is used this way to leave Form2 and Form3.
        GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    <Fact>
    Public Sub Form2StartsASessionForACustomer()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Dim code = NewCustomer(main)
                        ' Label421's count of running stations is read first, so the test can
                        ' expect it to grow by one.
                        Dim running = Val(main.Label421.Text)
                        main.Button2.PerformClick()
                        Pump()
                        ' While Form2 is open, the main window stays disabled until Button1 starts
                        ' the session.
                        Assert.False(main.Enabled)
                        Dim f = My.MyProject.Forms.Form2
                        Assert.Equal("دستگاه شماره 2", f.Label1.Text)
                        f.CheckBox1.Checked = False
                        f.TextBox1.Text = code
                        f.TextBox1.Focus()
                        ' Invoking OnKeyPress with Return acts as Enter in TextBox1, which is
                        ' expected to select the customer's name in ComboBox1.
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
                        Assert.Equal(running + 1, Val(main.Label421.Text))
                        ' onof(2) = 1 marks station 2 as in use. hour and minute hold the 1 : 30
                        ' preset, and pishpardakht holds the 2000 prepayment.
                        Assert.Equal({1, 1, 30, 2000}, {main.onof(2), main.hour(2), main.minute(2), main.pishpardakht(2)})
                        Assert.StartsWith("PS 4~3~", File.ReadAllText(Path.Combine(Gc, "temp", "2.tmp")))
                        Assert.EndsWith("~Ali Test", File.ReadAllText(Path.Combine(Gc, "temp", "2.tmp")))
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form2RefusesAnUnknownCodeAndGivesBackForm1()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        main.Button5.PerformClick()
                        Pump()
                        Dim f = My.MyProject.Forms.Form2
                        f.CheckBox1.Checked = False
                        f.TextBox1.Text = "abc"
                        ' TextBox1 drops letters, so "abc" leaves it empty. The unknown code 99999
                        ' is refused and cleared, and the main window stays disabled.
                        Assert.Equal("", f.TextBox1.Text)
                        f.TextBox1.Text = "99999"
                        f.Button1.PerformClick()
                        Assert.Contains("کاربری با این کد وجود ندارد", Messages)
                        Assert.Equal("", f.TextBox1.Text)
                        Assert.False(main.Enabled)
                        ' Escape, and Button2 after reopening the form, both leave Form2 without
                        ' starting anything, so the button still reads start and onof(5) stays 0.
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
                        Dim main = ShowMain()
                        Dim before = Number(Day("naghd"))
                        main.CheckBox2.Checked = True
                        ' Pumping for 1.3 seconds lets at least one tick move Label12 off "0".
                        Pump(1300)
                        Assert.NotEqual("0", main.Label12.Text)
                        ' Setting the clock to 29 minutes 59 seconds puts it one second short of
                        ' half an hour, so the next tick shows 0 : 30.
                        main.minute2(1) = 29
                        main.second2(1) = 59
                        Pump(1300)
                        Assert.StartsWith("0 : 30 : ", main.Label12.Text)
                        main.CheckBox2.Checked = False
                        ' 30 minutes at setting(1) = 500 an hour is 250, rounded up to 300.
                        Assert.Contains("300", Messages.Single())
                        ' The 300 goes both into the day's cash file and into Label397.
                        Assert.Equal(before + 300, Number(Day("naghd")))
                        Assert.Equal((before + 300).ToString, main.Label397.Text)
                        Assert.Equal("0", main.Label12.Text)
                        ' Ticked and cleared again before the clock rewrites "0": nothing is charged.
                        main.CheckBox2.Checked = True
                        main.CheckBox2.Checked = False
                        Assert.Equal(before + 300, Number(Day("naghd")))
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form3ClosesAWalkInForCash()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Dim cash = Number(Day("naghd"))
                        ' Field 1 of consoles.cb is read first. The test expects it to grow by
                        ' exactly the session's 3000.
                        Dim ps4 = CInt(Val(File.ReadAllText(Path.Combine(Gc, "consoles.cb")).Split("~"c)(1)))
                        Start(main.Button3, "0", 1, 30, "1000")
                        Dim f = Close(main.Button3)
                        ' 90 minutes at setting2's mode-2 rate of 2000 an hour, less the prepayment.
                        Assert.Equal({"3000", "2", "PS 4", "2000"}, {f.Label401.Text, f.Label24.Text, f.Label18.Text, f.Label13.Text})
                        f.TextBox2.Text = "x"
                        ' TextBox2 turns non-numeric input into "0". The 500 extra is added to the
                        ' remainder: 2000 + 500 = 2500.
                        Assert.Equal("0", f.TextBox2.Text)
                        f.TextBox2.Text = "500"
                        Assert.Equal("2500", f.Label13.Text)
                        f.Button1.PerformClick()
                        Pump()
                        Assert.Contains("با موفقیت انجام شد", Messages)
                        ' The cash grows by 3500: the 1000 prepaid at the start plus the 2500 paid
                        ' now.
                        Assert.Equal(cash + 3500, Number(Day("naghd")))
                        Assert.Equal((cash + 3500).ToString, main.Label397.Text)
                        ' The console counter gains only the 3000 session cost, not the 500 extra.
                        Assert.Equal(ps4 + 3000, CInt(Val(File.ReadAllText(Path.Combine(Gc, "consoles.cb")).Split("~"c)(1))))
                        ' Invoices in the factor file are separated by backquotes and their fields
                        ' by "~". The last one lists console, 2, cost 3000, extra 500, 0, total
                        ' 2500, payment kind, an empty field, and the duration.
                        Dim invoice = File.ReadAllText(Day("factor")).Split("`"c).Last().Split("~"c)
                        Assert.Equal({"PS 4", "2", "3000", "500", "0", "2500", "نقدی", "", " 1 : 30"}, invoice.Take(9).ToArray())
                        Assert.Equal("نام :  - کد مشتری 0", invoice(10))
                        ' Closing resets the station: the button reads start again, Label25 shows
                        ' "0", onof(3) is 0, its temp file is gone, and the main window is
                        ' enabled.
                        Assert.Equal({"شروع", "0"}, {main.Button3.Text, main.Label25.Text})
                        Assert.Equal(0, main.onof(3))
                        Assert.False(File.Exists(Path.Combine(Gc, "temp", "3.tmp")))
                        Assert.True(main.Enabled)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form3ChargesACustomersAccountOrSplitsThePayment()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Dim code = NewCustomer(main)
                        Dim account = Number(Day("hesab"))
                        Start(main.Button4, code, 1, 0)
                        Dim f = Close(main.Button4)
                        ' For a registered customer, Form3 comes up with RadioButton2 checked, and
                        ' Button1 charges the 2000 to that customer. The new customer's debt entry
                        ' is expected at the end of bedehkar.cb.
                        Assert.True(f.RadioButton2.Checked)
                        f.Button1.PerformClick()
                        Assert.EndsWith("~" & code & "`2000", File.ReadAllText(Path.Combine(Gc, "bedehkar.cb")))
                        Assert.Equal(account + 2000, Number(Day("hesab")))
                        Assert.Equal((account + 2000).ToString, main.Label398.Text)
                        ' times.cb also gets a log line that ends with the station number and the
                        ' amount.
                        Assert.EndsWith(" -- Station 4 -- Mablagh 2000 Toman`~", File.ReadAllText(Path.Combine(Gc, "times.cb")))
                        Dim cash = Number(Day("naghd"))
                        Start(main.Button12, code, 1, 0)
                        f = Close(main.Button12)
                        ' Label7 shows the customer's existing 2000 debt. With RadioButton3, 1500
                        ' of the second session's 2000 is paid in cash and 500 is added to the
                        ' debt, making 2500.
                        Assert.Equal("2000", f.Label7.Text)
                        f.RadioButton3.Checked = True
                        f.TextBox3.Text = "x"
                        ' TextBox3 drops non-numeric input, leaving it empty.
                        Assert.Equal("", f.TextBox3.Text)
                        f.TextBox3.Text = "1500"
                        f.Button1.PerformClick()
                        Assert.Equal(cash + 1500, Number(Day("naghd")))
                        Assert.EndsWith("~" & code & "`2500", File.ReadAllText(Path.Combine(Gc, "bedehkar.cb")))
                        Assert.Equal(account + 2500, Number(Day("hesab")))
                        Assert.Equal("شروع", main.Button12.Text)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form3PrintsNoReceiptWithoutActivation()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Dim png = Path.Combine(Path.GetTempPath(), "jobsA-receipt.png")
                        File.Delete(png)
                        ' CLUB6_PRINTFILE names the PNG file the receipt is expected to print to.
                        ' It is cleared in Finally, together with prisetting(1), so later tests do
                        ' not print.
                        Environment.SetEnvironmentVariable("CLUB6_PRINTFILE", png)
                        ' print.cb's second field as Form4 saves it (1: always print); the receipt is an "ultim" feature.
                        main.prisetting(1) = "1"
                        Try
                            Start(main.Button9, "0", 0, 30)
                            Dim f = Close(main.Button9)
                            f.TextBox1.Text = "note"
                            f.Button1.PerformClick()
                            Pump()
                            ' Even with printing set to always, Form15 is not shown after Form3's
                            ' Button1 while the copy is unactivated.
                            Assert.False(My.MyProject.Forms.Form15.Visible)
                            ' The receipt form itself, filled as Form3 fills it, prints its image to the file.
                            Dim receipt = My.MyProject.Forms.Form15
                            receipt.Label514.Text = "1000"
                            ' The label's bounds are taken before Show so the pixel check looks
                            ' where the label is drawn. The 1.5-second pump leaves time for the
                            ' form to print and hide itself.
                            Dim place = receipt.Label514.Bounds
                            receipt.Show()
                            Pump(1500)
                            Assert.True(File.Exists(png))
                            Using page As New System.Drawing.Bitmap(png)
                                ' The check passes when at least one pixel inside the label's
                                ' rectangle has a brightness below 0.5, so a blank image fails.
                                Assert.True(Enumerable.Range(place.Left, place.Width).Any(Function(x) Enumerable.Range(place.Top, place.Height).Any(Function(y) page.GetPixel(x, y).GetBrightness() < 0.5)))
                            End Using
                            Assert.False(receipt.Visible)
                        Finally
                            main.prisetting(1) = "0"
                            Environment.SetEnvironmentVariable("CLUB6_PRINTFILE", Nothing)
                        End Try
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form3Button4ClosesUnpaid()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Dim cash = Number(Day("naghd"))
                        ' Two hours at 2000 an hour is 4000. Button4 closes the session unpaid
                        ' after the queued Yes, so the invoice holds 4000, 0, 0, 4000 and the
                        ' no-payment kind, and the cash is unchanged.
                        Start(main.Button5, "0", 2, 0)
                        Dim f = Close(main.Button5)
                        Answers.Enqueue(DialogResult.Yes)
                        f.Button4.PerformClick()
                        Pump()
                        Assert.Contains("~4000~0~0~4000~بدون پرداخت~", File.ReadAllText(Day("factor")).Split("`"c).Last())
                        Assert.Equal(cash, Number(Day("naghd")))
                        ' Label60 is back to the bare customer-code caption, hour(5) is 0, and the
                        ' station's temp file is gone.
                        Assert.Equal({"شروع", "کد مشتری "}, {main.Button5.Text, main.Label60.Text})
                        Assert.Equal(0, main.hour(5))
                        Assert.False(File.Exists(Path.Combine(Gc, "temp", "5.tmp")))
                        Assert.True(main.Enabled)
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form3Button5MovesTheSessionToAnotherStation()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Start(main.Button7, "0", 1, 0)
                        Start(main.Button11, "0", 1, 0)
                        Dim f = Close(main.Button11)
                        ' Station 12 (Button7) is in use: the move is refused and station 8 keeps its session.
                        Answers.Enqueue(DialogResult.Yes)
                        Inputs.Enqueue("12")
                        f.Button5.PerformClick()
                        Assert.Equal("پایان", main.Button11.Text)
                        Answers.Enqueue(DialogResult.Yes)
                        ' Station 9 is free: station 8 goes back to start, its 2000 is carried in
                        ' jabeja(9), and Form2 opens for station 9.
                        Inputs.Enqueue("9")
                        f.Button5.PerformClick()
                        Pump()
                        Assert.Equal("شروع", main.Button11.Text)
                        Assert.Equal(2000, main.jabeja(9))
                        Dim target = My.MyProject.Forms.Form2
                        Assert.Equal("دستگاه شماره 9", target.Label1.Text)
                        target.RadioButton2.Checked = True
                        ' Started in mode 2 with no preset, station 9 runs on Button10.
                        target.Button1.PerformClick()
                        Assert.Equal("پایان", main.Button10.Text)
                        f = Close(main.Button10)
                        ' Label1 shows the carried 2000 and Label13 the total of 2000. The 200
                        ' extra raises it to 2200, and closing unpaid clears jabeja(9).
                        Assert.True(f.Label1.Visible)
                        Assert.Equal({"2000", "2000"}, {f.Label1.Text, f.Label13.Text})
                        f.TextBox2.Text = "200"
                        Assert.Equal("2200", f.Label13.Text)
                        Answers.Enqueue(DialogResult.Yes)
                        f.Button4.PerformClick()
                        Assert.Equal(0, main.jabeja(9))
                        ' Station 12 is also closed unpaid, so no session from this test is left
                        ' running.
                        f = Close(main.Button7)
                        Answers.Enqueue(DialogResult.Yes)
                        f.Button4.PerformClick()
                        Pump()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form10ChargesTheBasketToTheStation()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        ' A session of 0 hours 0 minutes adds nothing to the bill, so the bill
                        ' comes only from the basket. PictureBox214 opens the basket form with
                        ' three items.
                        Start(main.Button6, "0", 0, 0)
                        Click(main.PictureBox214)
                        Pump()
                        Dim f = My.MyProject.Forms.Form10
                        Assert.Equal(3, f.ListBox9.Items.Count)
                        ' Button45 with nothing selected adds nothing to the basket.
                        f.Button45.PerformClick()
                        Assert.Equal(0, f.ListBox10.Items.Count)
                        f.ListBox9.SelectedIndex = 0
                        f.Button45.PerformClick()
                        f.ListBox9.SelectedIndex = 1
                        f.Button45.PerformClick()
                        ' Adding items 0 and 1 totals 8700. Removing basket item 0 brings it to
                        ' 8200, so that item cost 500, and the remaining item is what the bill
                        ' text lists.
                        Assert.Equal("8700", f.TextBox9.Text)
                        f.ListBox10.SelectedIndex = 0
                        f.Button46.PerformClick()
                        Assert.Equal("8200", f.TextBox9.Text)
                        ' Button1 charges the basket to the station and closes Form10. The bill
                        ' then shows 8200 both as the extra and as the total.
                        f.Button1.PerformClick()
                        Assert.False(f.Visible)
                        Dim bill = Close(main.Button6)
                        Assert.Equal({"8200", "8200"}, {bill.TextBox2.Text, bill.Label13.Text})
                        Assert.StartsWith(" * ساندویچ", bill.TextBox1.Text)
                        ' Escape leaves Form3 without ending the session, so onof(6) stays 1 and
                        ' the main window is enabled again.
                        Key(bill, Keys.Escape)
                        Assert.Equal(1, main.onof(6))
                        Assert.True(main.Enabled)
                    End Sub)
    End Sub

End Class
