''' <summary>New customers, customer accounts and backup and restore, from Form1's tabs and menus.</summary>
Public Class CustomerTests

    ''' <summary>
    ''' Data folder the program itself writes to. Every Read and file assertion resolves against it,
    ''' so the tests see the same state as the running program and as each other.
    ''' </summary>
    Private Shared ReadOnly Gc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")
    ''' <summary>
    ''' Prefix for the per-day files, built as year-month-day with no zero padding: a month or day
    ''' below ten stays one digit. Callers append a suffix such as "-hesab.cb", so the day's file
    ''' sits directly in Gc.
    ''' </summary>
    Private Shared ReadOnly Today As String = Path.Combine(Gc, Date.Now.Year & "-" & Date.Now.Month & "-" & Date.Now.Day)

    ''' <summary>
    ''' Switching back to tab 0 means that a later switch to tab 3 or 4 is a real change of
    ''' SelectedIndex. Without that change, the selection logic behind those tabs would not run
    ''' again.
    ''' </summary>
    Private Shared Function Main() As Form1
        Dim f = ShowMain()
        f.TabControl1.SelectedIndex = 0
        Return f
    End Function

    ''' <summary>
    ''' A missing file reads as "". An EndsWith or Contains check then fails as an assertion instead
    ''' of throwing, and Val("") gives 0, so a day total starts from 0 before its file exists.
    ''' </summary>
    Private Shared Function Read(ByVal name As String) As String
        Return If(File.Exists(Path.Combine(Gc, name)), File.ReadAllText(Path.Combine(Gc, name)), "")
    End Function

    ''' <summary>A picture of the user's own, as the photo dialogs would pick it.</summary>
    Private Shared Function Picture() As String
        ' Writes a blank 16x16 bitmap to the same temp path on each call, overwriting the previous
        ' one. The later check that the shown image is 16 wide relies on this size.
        Dim p = Path.Combine(Path.GetTempPath(), "club6-photo.bmp")
        Using b As New System.Drawing.Bitmap(16, 16)
            b.Save(p, System.Drawing.Imaging.ImageFormat.Bmp)
        End Using
        Return p
    End Function

    ''' <summary>Fills the add-customer tab and presses Button37 (confirmed); returns the new code.</summary>
    Private Shared Function Register(ByVal main As Form1, ByVal name As String, ByVal phone As String, Optional ByVal referrer As String = Nothing, Optional ByVal special As Boolean = False, Optional ByVal photo As String = Nothing) As String
        ' The code is read from Label365 before the click. After registering, the label already
        ' shows the next code, which is one higher.
        main.TabControl1.SelectedIndex = 3
        Dim code = main.Label365.Text
        main.TextBox2.Text = name
        ' The surname is always "Test". So users.cb entries read "name Test-code-phone", and
        ' callers pass a referrer as its name followed by " Test".
        main.TextBox3.Text = "Test"
        main.TextBox4.Text = phone
        main.CheckBox1.Checked = special
        ' ComboBox3 holds referrers by full name, so the item must match the name plus surname
        ' exactly.
        If referrer IsNot Nothing Then main.ComboBox3.SelectedItem = referrer
        If photo IsNot Nothing Then
            ' The path is queued before Button41 is pressed so that Dialogs answers the file
            ' dialog that button opens. With nothing queued, that dialog would be cancelled and no
            ' photo set.
            Paths.Enqueue(photo)
            main.Button41.PerformClick()
        End If
        ' The Yes is queued before the click because the confirmation box is modal. The Dialogs
        ' timer answers it while PerformClick is still running.
        Answers.Enqueue(DialogResult.Yes)
        main.Button37.PerformClick()
        main.TabControl1.SelectedIndex = 0
        Return code
    End Function

    ''' <summary>Sets, on the settings page, how many referrals make a referrer special.</summary>
    Private Shared Sub Referrals(ByVal main As Form1, ByVal count As String)
        ' pw2 answers the password prompt the settings menu shows. Pump then lets queued events
        ' run before Form4's fields are written.
        Inputs.Enqueue(main.pw2)
        main.ToolStripMenuItem7.PerformClick()
        Pump()
        My.MyProject.Forms.Form4.TextBox7.Text = count
        My.MyProject.Forms.Form4.Button1.PerformClick()
    End Sub

    ''' <summary>Opens the accounts tab with the password and selects the code by typing it and pressing Enter.</summary>
    Private Shared Sub Account(ByVal main As Form1, ByVal code As String)
        ' Answers the password prompt that selecting tab 4 raises. A wrong one keeps the tab at 0,
        ' as the refusal test shows.
        Inputs.Enqueue(main.setting(3))
        main.TabControl1.SelectedIndex = 4
        main.TextBox1.Text = code
        ' OnKeyPress is protected, so it is called through reflection with ChrW(13). This raises
        ' KeyPress exactly as a typed Enter would, and the form's handler then looks up the typed
        ' code.
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.TextBox1, {New KeyPressEventArgs(ChrW(13))})
    End Sub

    <Fact>
    Public Sub NewCustomerIsRegisteredWithSpecialStatusPhotoAndReferrer()
        Dialogs.Run(Sub()
                        Dim main = CustomerTests.Main()
                        ' Starts moaref.cb from a single "0`0" entry so the referrer's counts
                        ' begin at none.
                        File.WriteAllText(Path.Combine(Gc, "moaref.cb"), "0`0")
                        ' Ticks make the referrer's name unique on each run, since users.cb keeps
                        ' growing in the shared folder.
                        Dim referrer = "Ref" & Date.Now.Ticks
                        Dim first = Register(main, referrer, "0911")
                        Dim code = Register(main, "Sara", "0935", referrer & " Test", True, Picture())
                        ' Codes are handed out in sequence, so Sara's code is the referrer's plus
                        ' one.
                        Assert.Equal(CStr(Val(first) + 1), code)
                        Assert.Contains("کاربر جدید ثبت شد", Messages)
                        ' New users.cb entries are appended as "name surname-code-phone~", in
                        ' registration order.
                        Assert.EndsWith(referrer & " Test-" & first & "-0911~Sara Test-" & code & "-0935~", Read("users.cb"))
                        Assert.EndsWith("~" & code & "`0", Read("bedehkar.cb"))
                        Assert.EndsWith("~" & code, Read("vijeh.cb"))
                        Assert.True(File.Exists(Path.Combine(Gc, "photos", code & ".jpg")))
                        ' One referral appends the referrer as "name`1`0".
                        Assert.Contains(referrer & " Test`1`0", Read("moaref.cb"))
                        Assert.Equal(CStr(Val(code) + 1), main.Label365.Text)
                        ' With two referrals needed (Form4), the second makes the referrer special.
                        Referrals(main, "2")
                        Register(main, "Reza", "0936", referrer & " Test")
                        ' The new customer has no referrer, so the referrer's count in moaref.cb
                        ' is not raised by this step.
                        Register(main, "Nima", "0937")
                        Referrals(main, "1")
                        Assert.Contains(" کاربر شماره " & first & " در لیست ویژه قرار گرفت ", Messages)
                        Assert.EndsWith("~" & first, Read("vijeh.cb"))
                        ' Once special, the referrer's count is back to 0 and the third field
                        ' holds the next month with the day. Month Mod 12 + 1 turns 3 into 4 and
                        ' 12 into 1.
                        Assert.Contains(referrer & " Test`0`" & (Date.Now.Month Mod 12 + 1) & "/" & Date.Now.Day, Read("moaref.cb"))
                    End Sub)
    End Sub

    <Fact>
    Public Sub AccountTakesAnAmountAPaymentAndShowsTheCredit()
        Dialogs.Run(Sub()
                        Dim main = CustomerTests.Main()
                        Dim code = Register(main, "Pay", "0912")
                        ' Day totals are taken as baselines because earlier tests on the same day
                        ' may already have added to them.
                        Dim hesab = Val(Read(Today & "-hesab.cb")), naghd = Val(Read(Today & "-naghd.cb"))
                        Account(main, code)
                        ' ComboBox1 lists customers at index code − 101, so code 105 sits at index
                        ' 4.
                        Assert.Equal(CInt(code) - 101, main.ComboBox1.SelectedIndex)
                        Assert.Equal({"0912", "0", "0"}, {main.Label367.Text, main.Label371.Text, main.Label435.Text})
                        main.TextBox6.Text = "5000"
                        ' "console" answers the prompt Button40 shows. Its text is stored in
                        ' times.cb after the amount.
                        Inputs.Enqueue("console")
                        main.Button40.PerformClick()
                        Assert.EndsWith("~" & code & "`5000", Read("bedehkar.cb"))
                        Assert.Equal(hesab + 5000, Val(Read(Today & "-hesab.cb")))
                        Assert.Contains(code & "`", Read("times.cb"))
                        Assert.Contains(" -- Mablagh 5000 Toman`console~", Read("times.cb"))
                        Assert.Equal("5000", main.Label371.Text)
                        main.TextBox5.Text = "2000"
                        ' A payment of 2000 against the debt of 5000 leaves 3000. The day's naghd
                        ' total grows by the amount paid.
                        main.Button38.PerformClick()
                        Assert.EndsWith("~" & code & "`3000", Read("bedehkar.cb"))
                        Assert.EndsWith(" -- Mablagh 2000 Toman", Read("pardakht.cb"))
                        Assert.Equal(naghd + 2000, Val(Read(Today & "-naghd.cb")))
                        Assert.Equal(CStr(naghd + 2000), main.Label397.Text)
                        Assert.Equal({"3000", "1", "1"}, {main.Label371.Text, CStr(main.ListBox1.Items.Count), CStr(main.ListBox2.Items.Count)})
                        main.TextBox5.Text = "5000"
                        ' Paying 5000 against 3000 stores −2000. Label371 then shows 0 and
                        ' Label435 shows the 2000 as credit.
                        main.Button38.PerformClick()
                        Assert.Equal({"0", "2000"}, {main.Label371.Text, main.Label435.Text})
                        Assert.EndsWith("~" & code & "`-2000", Read("bedehkar.cb"))
                        ' An amount typed with a thousands separator reaches the balance and the day's cash alike.
                        main.TextBox6.Text = "3000"
                        Inputs.Enqueue("console")
                        main.Button40.PerformClick()
                        main.TextBox5.Text = "1,000"
                        main.Button38.PerformClick()
                        ' Traced: −2000 + 3000 = 1000, and the typed "1,000" pays 1000, giving 0.
                        ' The naghd total has then grown by 2000 + 5000 + 1000 = 8000.
                        Assert.EndsWith("~" & code & "`0", Read("bedehkar.cb"))
                        Assert.Equal(naghd + 8000, Val(Read(Today & "-naghd.cb")))
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub AccountRefusesWrongPasswordUnknownCodeNoDebtAndBadAmounts()
        Dialogs.Run(Sub()
                        Dim main = CustomerTests.Main()
                        ' Appending "x" makes the password wrong, so the switch to tab 4 is
                        ' refused.
                        Inputs.Enqueue(main.setting(3) & "x")
                        main.TabControl1.SelectedIndex = 4
                        Assert.Equal(0, main.TabControl1.SelectedIndex)
                        ' Account queues the right password, so the tab opens this time. The
                        ' unknown code clears TextBox1.
                        Account(main, "99999")
                        Assert.Contains("مشتری با این کد وجود ندارد", Messages)
                        Assert.Equal("", main.TextBox1.Text)
                        ' Button39 and Button40 are pressed with no customer chosen, and each
                        ' shows its own refusal.
                        main.Button39.PerformClick()
                        Assert.Contains("کاربری با این کد وجود ندارد", Messages)
                        main.TextBox6.Text = "700"
                        main.Button40.PerformClick()
                        Assert.Contains("مشتری انتخاب نشده است", Messages)
                        main.TabControl1.SelectedIndex = 3
                        ' Text with a non-digit in a digits-only field is replaced by "0".
                        ' TextBox5 behaves the same way below.
                        main.TextBox4.Text = "09a"
                        Assert.Equal("0", main.TextBox4.Text)
                        main.TabControl1.SelectedIndex = 0
                        Dim code = Register(main, "Nodebt", "0913")
                        Account(main, code)
                        main.TextBox5.Text = "12a"
                        Assert.Equal("0", main.TextBox5.Text)
                        main.TextBox5.Text = "300"
                        ' Paying while the balance is 0 is refused and leaves the entry at 0.
                        main.Button38.PerformClick()
                        Assert.Contains("بدهی ندارد ", Messages)
                        Assert.EndsWith("~" & code & "`0", Read("bedehkar.cb"))
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub AccountTogglesSpecialRenamesChangesPhoneAndSavesThePhoto()
        Dialogs.Run(Sub()
                        Dim main = CustomerTests.Main()
                        Dim code = Register(main, "Edit", "0914")
                        Account(main, code)
                        ' Button39 toggles special status. The first press appends the code to
                        ' vijeh.cb and shows Label8; the second press removes both.
                        main.Button39.PerformClick()
                        Assert.True(main.Label8.Visible)
                        Assert.EndsWith("~" & code, Read("vijeh.cb"))
                        main.Button39.PerformClick()
                        Assert.False(main.Label8.Visible)
                        ' The file is split into entries so that only a whole entry equal to the
                        ' code counts. A longer code that contains it does not.
                        Assert.DoesNotContain(code, Read("vijeh.cb").Split("~"c))
                        ' PictureBox336 asks for the new name through a prompt. The name replaces
                        ' the users.cb entry and the ComboBox1 item.
                        Inputs.Enqueue("Renamed Person")
                        Click(main.PictureBox336)
                        Assert.Contains("~Renamed Person-" & code & "-0914~", Read("users.cb"))
                        Assert.Equal("Renamed Person", main.ComboBox1.Items(CInt(code) - 101))
                        main.ComboBox1.SelectedIndex = CInt(code) - 101
                        Inputs.Enqueue("0999")
                        Click(main.PictureBox245)
                        Assert.Contains("~Renamed Person-" & code & "-0999~", Read("users.cb"))
                        Assert.Equal("0999", main.Label367.Text)
                        ' Button42 takes a picked file as the photo and stores it as
                        ' photos\code.jpg.
                        Paths.Enqueue(Picture())
                        main.Button42.PerformClick()
                        Dim photo = Path.Combine(Gc, "photos", code & ".jpg")
                        Assert.True(File.Exists(photo))
                        Assert.Contains("تصویر کاربر با موفقیت تغییر یافت", Messages)
                        main.TabControl1.SelectedIndex = 6
                        ' Tab 6 lists customers as "code - name". Selecting one sets
                        ' PictureBox204's ImageLocation, and Pump lets the image load before its
                        ' width is read.
                        main.ListBox6.SelectedItem = code & " - Renamed Person"
                        Assert.EndsWith(code & ".jpg", main.PictureBox204.ImageLocation)
                        Pump()
                        Assert.Equal(16, main.PictureBox204.Image.Width)
                        main.TabControl1.SelectedIndex = 0
                    End Sub)
    End Sub

    <Fact>
    Public Sub BackupAndRestoreOfImagesAndAccounts()
        Dialogs.Run(Sub()
                        Dim main = CustomerTests.Main()
                        ' The named argument skips the referrer and special parameters.
                        Dim code = Register(main, "Saved", "0915", photo:=Picture())
                        ' Ticks give each run a fresh target folder, which is deleted at the end.
                        Dim target = Path.Combine(Path.GetTempPath(), "club6-backup-" & Date.Now.Ticks)
                        Directory.CreateDirectory(target)
                        Paths.Enqueue(target)
                        main.پشتیبانگیریازToolStripMenuItem.PerformClick()
                        Assert.True(File.Exists(Path.Combine(target, "GC-images-backup", code & ".jpg")))
                        ' The photo is deleted so that the restore is seen to bring it back.
                        File.Delete(Path.Combine(Gc, "photos", code & ".jpg"))
                        Answers.Enqueue(DialogResult.Yes)
                        Paths.Enqueue(target)
                        ' The backup's parent folder is chosen here, so the restore is refused
                        ' with the wrong-folder message.
                        main.بازیابیاطلاعاتتصاویرToolStripMenuItem.PerformClick()
                        Assert.Contains(" پوشه تصاویر اشتباه انتخاب شده است", Messages)
                        Answers.Enqueue(DialogResult.Yes)
                        Paths.Enqueue(Path.Combine(target, "GC-images-backup"))
                        main.بازیابیاطلاعاتتصاویرToolStripMenuItem.PerformClick()
                        Assert.True(File.Exists(Path.Combine(Gc, "photos", code & ".jpg")))
                        ' The accounts: backed up, changed by a new customer, then restored.
                        Dim users = Read("users.cb")
                        ' The accounts backup is given a path named "accounts" inside target.
                        ' Single() below fails unless exactly one file there starts with that
                        ' name.
                        Paths.Enqueue(Path.Combine(target, "accounts"))
                        main.پشتیبانگیریToolStripMenuItem.PerformClick()
                        Assert.Contains("پشتیبان گیری با موفقیت انجام شد", Messages)
                        Dim backup = Directory.GetFiles(target, "accounts*").Single()
                        ' A new customer changes users.cb, so the restore can be seen to undo the
                        ' change.
                        Register(main, "Later", "0916")
                        Assert.NotEqual(users, Read("users.cb"))
                        Paths.Enqueue(backup)
                        main.بازیابیاطلاعاتToolStripMenuItem.PerformClick()
                        ' Lets queued events run after the restore. The restore ends with Form1
                        ' disposed.
                        Pump()
                        Assert.Contains("اطلاعات با موفقیت بازیابی شد", Messages)
                        Assert.Equal(users, Read("users.cb"))
                        Assert.True(main.IsDisposed)
                        Directory.Delete(target, True)
                    End Sub)
    End Sub

End Class
