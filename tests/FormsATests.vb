''' <summary>Forms 9, 11 and 5: station alerts (Timer1, Form11, Form9) and the checkout's customer (Form3, Form5).</summary>
Public Class FormsATests

    ''' <summary>
    ''' Same data folder as in the customer tests. The checkout tests overwrite files in it.
    ''' </summary>
    Private Shared ReadOnly Gc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")

    ''' <summary>Starts Form1 and a walk-in session on station 1 through Form2.</summary>
    Private Shared Function StationOne() As Form1
        Dim main = My.MyProject.Forms.Form1
        main.Show()
        Pump()
        ' Under VB's single-line If, both statements after Else run only when Button1 lacks that
        ' text. Otherwise the station is just marked on through onof(1).
        If main.Button1.Text = "پایان" Then main.onof(1) = 1 Else main.Button1.PerformClick() : My.MyProject.Forms.Form2.Button1.PerformClick()
        ' The clock is zeroed so each test can set minute and second exactly.
        main.hour(1) = 0 : main.minute(1) = 0 : main.second(1) = 0
        Return main
    End Function

    ''' <summary>One tick of Form1's Timer1, as the timer calls it.</summary>
    Private Shared Sub Tick(ByVal main As Form1)
        ' Timer1_Tick is not public, so it is invoked through reflection with Timer1 as sender.
        ' This advances one second without waiting for the timer.
        GetType(Form1).GetMethod("Timer1_Tick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main, {main.Timer1, EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub Form11AlertIsListedInForm9WhenTheStationReachesIt()
        Dialogs.Run(Sub()
                        Dim main = StationOne()
                        Dim f9 = My.MyProject.Forms.Form9
                        ' Form9 persists across tests, so its list is emptied first.
                        f9.ListBox1.Items.Clear()
                        Tick(main)
                        Assert.Equal(0, f9.ListBox1.Items.Count)
                        ' PictureBox247 opens Form11 for station 1. PictureBox248 opens it for
                        ' station 2, as the next test checks.
                        Click(main.PictureBox247)
                        Dim f11 = My.MyProject.Forms.Form11
                        Assert.Equal("دستگاه شماره 1", f11.Label1.Text)
                        f11.TextBox1.Text = "2"
                        f11.Button1.PerformClick()
                        Assert.Equal("2", main.alert(1))
                        ' At 1:59, one tick reaches 0 : 2 : 0, which equals the 2-minute alert.
                        ' Form9 then lists the station and alert(1) returns to "-1".
                        main.minute(1) = 1 : main.second(1) = 59
                        Tick(main)
                        Assert.Equal("0 : 2 : 0", main.Label9.Text)
                        Assert.Equal("دستگاه شماره 1 ---- 2 دقیقه  ", f9.ListBox1.SelectedItem)
                        Assert.Equal(1, f9.ListBox1.Items.Count)
                        Assert.Equal("-1", main.alert(1))
                        Assert.True(f9.Visible)
                        f9.Close()
                        ' PictureBox283 shows Form9 again with its earlier row kept.
                        Click(main.PictureBox283)
                        Assert.True(f9.Visible)
                        Assert.Equal(1, f9.ListBox1.Items.Count)
                        f9.Button1.PerformClick()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form11RefusesMinutesThatAreNotANumber()
        Dialogs.Run(Sub()
                        Dim main = StationOne()
                        main.alert(1) = "-1"
                        Click(main.PictureBox247)
                        Dim f11 = My.MyProject.Forms.Form11
                        ' Minutes that are not a number are refused. alert(1) stays "-1" and
                        ' Form11 stays open.
                        f11.TextBox1.Text = "ده"
                        f11.Button1.PerformClick()
                        Assert.Contains("زمان هشدار را به دقیقه وارد نمایید", Messages)
                        Assert.Equal("-1", main.alert(1))
                        Assert.True(f11.Visible)
                        Click(main.PictureBox248)
                        Assert.Equal("دستگاه شماره 2", f11.Label1.Text)
                        f11.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form5GivesTheCheckoutItsCustomerForTheAccount()
        Dialogs.Run(Sub()
                        Dim main = StationOne()
                        ' The files are overwritten with known content: customer 101 with a
                        ' balance of 7000.
                        File.WriteAllText(Path.Combine(Gc, "users.cb"), "a-100-1~Ali Rezaei-101-0912~")
                        File.WriteAllText(Path.Combine(Gc, "bedehkar.cb"), "0`0~101`7000")
                        ' With 30 minutes on the clock, the checkout charge is above zero.
                        main.minute(1) = 30
                        main.Button1.PerformClick()
                        Dim f3 = My.MyProject.Forms.Form3
                        ' Choosing RadioButton2 disables Form3 until Form5 gives it a customer.
                        f3.RadioButton2.Checked = True
                        Assert.False(f3.Enabled)
                        Dim f5 = My.MyProject.Forms.Form5
                        ' Index 0 yields customer 101, as the label check shows. The "a-100-1"
                        ' entry is not at that index.
                        f5.ComboBox1.SelectedIndex = 0
                        f5.Button1.PerformClick()
                        Assert.True(f3.Enabled)
                        Assert.Equal("نام : Ali Rezaei - کد مشتری 101", f3.Label3.Text)
                        Assert.Equal("7000", f3.Label7.Text)
                        Dim charge = Val(f3.Label401.Text)
                        Assert.True(charge > 0)
                        f3.Button1.PerformClick()
                        ' Confirming adds the charge to 101's balance and leaves the "0`0" entry
                        ' unchanged.
                        Assert.Equal("0`0~101`" & (7000 + charge).ToString, File.ReadAllText(Path.Combine(Gc, "bedehkar.cb")))
                    End Sub)
    End Sub

    <Fact>
    Public Sub Form5RefusesAnUnknownCodeAndCancelGoesBackToCash()
        Dialogs.Run(Sub()
                        Dim main = StationOne()
                        File.WriteAllText(Path.Combine(Gc, "users.cb"), "a-100-1~Ali Rezaei-101-0912~")
                        main.Button1.PerformClick()
                        Dim f3 = My.MyProject.Forms.Form3
                        f3.RadioButton2.Checked = True
                        Dim f5 = My.MyProject.Forms.Form5
                        ' Code 102 has no entry in users.cb.
                        f5.TextBox1.Text = "102"
                        f5.Button1.PerformClick()
                        Assert.Contains("مشتری با این کد وجود ندارد", Messages)
                        Assert.True(f5.Visible)
                        Assert.False(f3.Enabled)
                        ' Cancelling Form5 re-enables Form3 and returns it to RadioButton1.
                        f5.Button2.PerformClick()
                        Assert.True(f3.Enabled)
                        Assert.True(f3.RadioButton1.Checked)
                        f3.Button2.PerformClick()
                    End Sub)
    End Sub

End Class
