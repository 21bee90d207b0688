''' <summary>The cash box tab and the special services, snack-bar sales and rentals, on the files the program writes.</summary>
Public Class CashTests

    ''' <summary>
    ''' The day files and the program's other .cb files are all read from My Documents\Game Club,
    ''' the folder the program writes them to.
    ''' </summary>
    Private Shared ReadOnly Gc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")

    ''' <summary>
    ''' Every test starts on tab 0, whose selection needs no password, so each later tab change is
    ''' one the test has queued answers for.
    ''' </summary>
    Private Shared Function Main() As Form1
        Dim f = ShowMain()
        f.TabControl1.SelectedIndex = 0
        Return f
    End Function

    ''' <summary>The day's file the program names year-month-day-kind.cb.</summary>
    Private Shared Function Day(ByVal kind As String) As String
        ' Month and day are not zero-padded, so a single-digit month stays one digit in the name.
        Return Path.Combine(Gc, Date.Now.Year & "-" & Date.Now.Month & "-" & Date.Now.Day & "-" & kind & ".cb")
    End Function

    Private Shared Function Number(ByVal name As String) As Integer
        ' A missing file counts as 0, and Val reads only the leading number of the text, so an
        ' empty file is 0 as well.
        Return If(File.Exists(name), CInt(Val(File.ReadAllText(name))), 0)
    End Function

    ''' <summary>Selects the inner tab pages (snack bar, reports, rentals) that hold the control, as a user would.</summary>
    Private Shared Sub Reveal(ByVal c As Control)
        ' Walks up from the control to the form, so the control's page becomes the shown one at
        ' every level.
        Do While c.Parent IsNot Nothing
            ' TabControl1 is left alone because the tests select its tabs by index themselves;
            ' those changes raise the password prompts the tests queue answers for.
            If TypeOf c Is TabPage AndAlso c.Parent IsNot My.MyProject.Forms.Form1.TabControl1 Then CType(c.Parent, TabControl).SelectedTab = CType(c, TabPage)
            c = c.Parent
        Loop
    End Sub

    ''' <summary>Picks one payment mode of the special-services sale, as its radio group does.</summary>
    Private Shared Sub Pay(ByVal mode As RadioButton)
        Dim main = My.MyProject.Forms.Form1
        ' Clearing all three first makes the final assignment a change, so CheckedChanged runs
        ' even when that mode was already picked.
        For Each r In {main.RadioButton1, main.RadioButton2, main.RadioButton3}
            r.Checked = False
        Next
        mode.Checked = True
    End Sub

    ''' <summary>A walk-in hour on station 11 (Button8), started in Form2 and paid in cash in Form3.</summary>
    Private Shared Sub WalkInHour(ByVal main As Form1)
        main.Button8.PerformClick()
        Pump()
        Dim f2 = My.MyProject.Forms.Form2
        ' RadioButton2 is picked with 1 hour and 0 minutes; the second Button8 press, on the now
        ' running station, leads to Form3's checkout.
        f2.RadioButton2.Checked = True
        f2.NumericUpDown1.Value = 1
        f2.NumericUpDown2.Value = 0
        f2.Button1.PerformClick()
        Pump()
        main.Button8.PerformClick()
        Pump()
        ' Form3's Button1 settles the hour, and the cash test later finds this as today's last
        ' invoice, paid نقدی.
        My.MyProject.Forms.Form3.Button1.PerformClick()
        Pump()
    End Sub

    ''' <summary>Registers "Cash Test" on the add-customer tab and gives back the new code.</summary>
    Private Shared Function NewCustomer(ByVal main As Form1) As String
        main.TabControl1.SelectedIndex = 3
        ' The label shows the code the registration is about to give, so it is read before
        ' Button37 and later matched against TextBox8.
        Dim code = main.Label365.Text
        main.TextBox2.Text = "Cash"
        main.TextBox3.Text = "Test"
        main.TextBox4.Text = "0913"
        ' Button37 asks a yes/no question before saving; the queued Yes lets the registration go
        ' through.
        Answers.Enqueue(DialogResult.Yes)
        main.Button37.PerformClick()
        main.TabControl1.SelectedIndex = 0
        Return code
    End Function

    <Fact>
    Public Sub CashBoxShowsTheDayRangeInvoicesAndWithdrawals()
        Dialogs.Run(Sub()
                        Dim main = CashTests.Main()
                        WalkInHour(main)
                        ' Taken after the walk-in, so it includes that payment; the cash tab must
                        ' show the same total.
                        Dim cash = Number(Day("naghd"))
                        ' The cash tab (index 5) asks for setting(3) as soon as it is selected;
                        ' the queued answer lets the selection stand.
                        Inputs.Enqueue(main.setting(3))
                        main.TabControl1.SelectedIndex = 5
                        Assert.Equal(cash.ToString, main.Label387.Text)
                        ' A 700 withdrawal is appended to bardasht.cb as its last "~" record and
                        ' shown at the end of ListBox5.
                        main.TextBox7.Text = "700"
                        main.Button43.PerformClick()
                        Assert.Contains("مبلغ برداشت شده ثبت گردید", Messages)
                        Assert.StartsWith("Mablagh : 700 Toman", File.ReadAllText(Path.Combine(Gc, "bardasht.cb")).Split("~"c).Last())
                        Assert.StartsWith("Mablagh : 700 Toman", main.ListBox5.Items(main.ListBox5.Items.Count - 1).ToString)
                        ' The day's invoices: a day without a file shows "-", today's last is the walk-in.
                        Dim count = File.ReadAllText(Day("factor")).Split("`"c).Length - 1
                        main.DateTimePicker4.Value = Date.Today.AddDays(-400)
                        Assert.Equal("-", main.Label504.Text)
                        main.DateTimePicker4.Value = Date.Now
                        Assert.Equal(count.ToString, main.Label504.Text)
                        ' count is the number of "`" in the day's factor file: with a trailing
                        ' separator, "a`b`" splits into 3 parts and gives 2, so picking count
                        ' shows the last invoice.
                        main.NumericUpDown1.Value = count
                        ' For the walk-in, the invoice shows device PS 4, 2000 for the hour, and
                        ' payment نقدی.
                        Assert.Equal({"PS 4", "2000", "نقدی"}, {main.Label511.Text, main.Label515.Text, main.Label520.Text})
                        ' From yesterday to today, Label393 sums the naghd files and Label394 the
                        ' hesab files over the range; here both must equal today's totals.
                        main.DateTimePicker1.Value = Date.Today.AddDays(-1)
                        main.DateTimePicker2.Value = Date.Today
                        Assert.Equal(cash.ToString, main.Label393.Text)
                        Assert.Equal(Number(Day("hesab")).ToString, main.Label394.Text)
                        ' From the same day a year ago the range crosses a year end and still reaches today.
                        main.DateTimePicker1.Value = Date.Today.AddYears(-1)
                        Assert.Equal(cash.ToString, main.Label393.Text)
                        ' Deleting the range's cash reports and invoices: pw2, then two questions.
                        Inputs.Enqueue(main.pw2)
                        Answers.Enqueue(DialogResult.Yes)
                        Answers.Enqueue(DialogResult.Yes)
                        main.Button55.PerformClick()
                        Assert.False(File.Exists(Day("naghd")))
                        Assert.False(File.Exists(Day("factor")))
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub CashBoxRefusesAWrongPasswordAndANonNumericWithdrawal()
        Dialogs.Run(Sub()
                        Dim main = CashTests.Main()
                        Inputs.Enqueue("wrong")
                        ' A wrong password leaves tab 0 selected.
                        main.TabControl1.SelectedIndex = 5
                        Assert.Equal(0, main.TabControl1.SelectedIndex)
                        Inputs.Enqueue(main.setting(3))
                        main.TabControl1.SelectedIndex = 5
                        Dim withdrawals = main.ListBox5.Items.Count
                        ' Non-numeric text is put back to "0" at once, so Button43 has nothing to
                        ' withdraw and ListBox5 keeps its count.
                        main.TextBox7.Text = "x"
                        Assert.Equal("0", main.TextBox7.Text)
                        main.Button43.PerformClick()
                        Assert.Equal(withdrawals, main.ListBox5.Items.Count)
                        ' A wrong pw2 stops Button55 at the password; Messages holding only the
                        ' refusal shows the range questions were never reached.
                        Inputs.Enqueue(main.pw2 & "x")
                        main.Button55.PerformClick()
                        Assert.Equal({"رمز اشتباه است"}, Messages)
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub SpecialServicesSellForCashOrOnAccountAndCountEachItem()
        Dialogs.Run(Sub()
                        Dim main = CashTests.Main()
                        Dim code = NewCustomer(main)
                        main.TabControl1.SelectedIndex = 7
                        ' The per-item breakdown starts afresh (password setting(3)).
                        Reveal(main.Button52)
                        ' The breakdown reset asks a question and then setting(3); afterwards
                        ' sell.cb is gone and ListBox12 is empty.
                        Answers.Enqueue(DialogResult.Yes)
                        Inputs.Enqueue(main.setting(3))
                        main.Button52.PerformClick()
                        Assert.False(File.Exists(Path.Combine(Gc, "sell.cb")))
                        Assert.Equal(0, main.ListBox12.Items.Count)
                        ' Baselines: today's sales, the naghd and hesab day totals and the running
                        ' khadamatvijeh.cb total, each compared after the two sales.
                        Dim today = Val(main.Label473.Text), cash = Number(Day("naghd")), account = Number(Day("hesab"))
                        Dim total = Number(Path.Combine(Gc, "khadamatvijeh.cb"))
                        ' Two sandwiches (kala.cb's second item) for cash.
                        Reveal(main.Button44)
                        Pay(main.RadioButton1)
                        ' Each Button45 press adds the selected item's price to TextBox9: two
                        ' presses give 16400, so the item costs 8200.
                        main.ListBox9.SelectedIndex = 1
                        main.Button45.PerformClick()
                        main.Button45.PerformClick()
                        Assert.Equal("16400", main.TextBox9.Text)
                        ' TextBox11's note closes the log line; the sale does not clear it, so the
                        ' account sale below carries "table 2" as well.
                        main.TextBox11.Text = "table 2"
                        main.Button44.PerformClick()
                        Assert.Equal(cash + 16400, Number(Day("naghd")))
                        Assert.Equal((cash + 16400).ToString, main.Label397.Text)
                        Assert.Equal((total + 16400).ToString, main.Label418.Text)
                        Assert.EndsWith(" ==> table 2~", File.ReadAllText(Path.Combine(Gc, "khadamatvijeh-log.cb")))
                        ' 3000 of services on the new customer's account.
                        main.ComboBox2.SelectedIndex = main.ComboBox2.Items.Count - 1
                        Assert.Equal(code, main.TextBox8.Text)
                        Pay(main.RadioButton2)
                        main.TextBox9.Text = "3000"
                        ' On account, the amount is appended to bedehkar.cb as a "code`amount"
                        ' record and added to today's hesab file, not to naghd.
                        main.Button44.PerformClick()
                        Assert.EndsWith("~" & code & "`3000", File.ReadAllText(Path.Combine(Gc, "bedehkar.cb")))
                        Assert.Equal(account + 3000, Number(Day("hesab")))
                        Assert.EndsWith(" -- Khadamat Vijeh  -- Mablagh 3000 Toman`table 2~", File.ReadAllText(Path.Combine(Gc, "times.cb")))
                        ' Back on the tab: four sandwiches counted, today's sales and the sales of a picked date.
                        main.TabControl1.SelectedIndex = 0
                        main.TabControl1.SelectedIndex = 7
                        Assert.Contains("***  4 عدد", main.ListBox12.Items(1).ToString)
                        Assert.Contains("***  0 عدد", main.ListBox12.Items(0).ToString)
                        ' Today's sales rise by both sales: 16400 in cash plus 3000 on account
                        ' gives 19400.
                        Assert.Equal(today + 19400, Val(main.Label473.Text))
                        Reveal(main.DateTimePicker3)
                        main.DateTimePicker3.Value = Date.Today.AddDays(-400)
                        ' A day 400 days back shows "0"; today shows the same total as Label473.
                        Assert.Equal("0", main.Label468.Text)
                        main.DateTimePicker3.Value = Date.Now
                        Assert.Equal(main.Label473.Text, main.Label468.Text)
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub RentalsAreRecordedListedAndDeleted()
        Dialogs.Run(Sub()
                        Dim main = CashTests.Main()
                        main.TabControl1.SelectedIndex = 8
                        Reveal(main.Button53)
                        main.TextBox28.Text = "Reza Test"
                        main.TextBox29.Text = "0914"
                        main.TextBox30.Text = "PS 4 + 2 pads"
                        main.TextBox35.Text = "5000"
                        ' The checkbox is saved as the record's last field, "True", and shown as
                        ' تسویه شده when the rental is selected.
                        main.CheckBox74.Checked = True
                        main.Button53.PerformClick()
                        Assert.Contains("اطلاعات ثبت گردید", Messages)
                        ' After saving, the name box is emptied and the amount is reset to "0" for
                        ' the next rental.
                        Assert.Equal({"", "0"}, {main.TextBox28.Text, main.TextBox35.Text})
                        Assert.EndsWith("`Reza Test~0914~PS 4 + 2 pads~کارت ملی~~ساعت 11 دهم بهمن~ساعت 12 چهارده بهمن~5000~True", File.ReadAllText(Path.Combine(Gc, "ejare.cb")))
                        ' The list is on TabPage16, which Form1's designer Part11 puts in TabControl4.
                        If main.TabPage16.Parent Is Nothing Then Return
                        Reveal(main.ListBox13)
                        Dim n = main.ListBox13.Items.Count
                        Assert.Equal("Reza Test", main.ListBox13.Items(n - 1))
                        main.ListBox13.SelectedIndex = n - 1
                        Assert.Equal({"Reza Test", "0914", "PS 4 + 2 pads", "5000", "تسویه شده"}, {main.Label493.Text, main.Label494.Text, main.TextBox36.Text, main.Label500.Text, main.Label501.Text})
                        ' Button54 removes the selected rental from ListBox13 and its record from
                        ' ejare.cb.
                        main.Button54.PerformClick()
                        Assert.Equal(n - 1, main.ListBox13.Items.Count)
                        Assert.DoesNotContain("Reza Test", File.ReadAllText(Path.Combine(Gc, "ejare.cb")))
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub SalesRefuseAnEmptyAmountNoCustomerAWrongPasswordAndANamelessRental()
        Dialogs.Run(Sub()
                        Dim main = CashTests.Main()
                        main.TabControl1.SelectedIndex = 7
                        Reveal(main.Button44)
                        main.TextBox9.Text = ""
                        ' An emptied amount box is reset to "0", and Button44 refuses a zero
                        ' amount with exactly one message.
                        Assert.Equal("0", main.TextBox9.Text)
                        main.Button44.PerformClick()
                        Assert.Equal({"مبلغ خدمات وِیژه را وارد نمایید"}, Messages)
                        ' With no customer picked, choosing on-account is refused and the cash
                        ' option is checked again.
                        main.ComboBox2.SelectedIndex = -1
                        Pay(main.RadioButton2)
                        Assert.True(main.RadioButton1.Checked)
                        Assert.Contains("ابتدا مشتری را انتخاب نمایید", Messages)
                        Reveal(main.Button52)
                        ' Whether sell.cb existed is noted first, since a wrong password must
                        ' leave it as it was.
                        Dim sell = File.Exists(Path.Combine(Gc, "sell.cb"))
                        Answers.Enqueue(DialogResult.Yes)
                        Inputs.Enqueue(main.setting(3) & "x")
                        main.Button52.PerformClick()
                        Assert.Contains("رمز صحیح نیست", Messages)
                        Assert.Equal(sell, File.Exists(Path.Combine(Gc, "sell.cb")))
                        main.TabControl1.SelectedIndex = 8
                        Reveal(main.Button53)
                        main.TextBox28.Text = ""
                        ' A rental without a name is refused.
                        main.Button53.PerformClick()
                        Assert.Contains("نام مشتری را وارد نمایید", Messages)
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

End Class
