' Runs a café's office screen whose data lives in small text files under a Game Club folder in My
' Documents; the handlers read and rewrite these files on each event instead of keeping them in
' memory. Changing either date picker adds up the per-day naghd and hesab files across the chosen
' range into two labels. Backup packs every top-level .cb file into temp\backup.cb, and the save
' dialog then copies it out; restore splits such a file back into files in the same folder.
' Button39 moves a customer on or off the vijeh.cb list, using its own caption as the toggle
' state. Button40 adds an amount to the customer's record in bedehkar.cb, to today's hesab file
' and to the times.cb log. The lock, tray and menu handlers hide or reveal the form through
' Opacity, Hide and LoginForm1.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In the code shown, these four fields are used only to build the System code text in the
    ''' licence-status message, and scode1 and scode2 contribute only their lengths.
    ''' </summary>
    Friend scode1 As String
    Friend scode2 As String
    ''' <summary>
    ''' The lock menu item sets this to 1; it is Public, so it can be read outside this form.
    ''' </summary>
    Public passloc As Integer
    ''' <summary>
    ''' Filled after a debt is added: the records of bedehkar.cb and times.cb, split on "~".
    ''' </summary>
    Dim bedehkar2() As String
    Dim timebedehi() As String
    Dim moaref As Integer
    ''' <summary>
    ''' Day bounds for the inner loop of the range totals, set again for each month the outer loop
    ''' visits.
    ''' </summary>
    Dim ro1 As Integer
    Dim ro2 As Integer

    ''' <summary>
    ''' Name of the file being backed up, relative to the Game Club folder, for example "vijeh.cb".
    ''' </summary>
    Dim fn As String
    ''' <summary>
    ''' One restore record split on "|": index 0 holds the file name and index 1 holds the content.
    ''' </summary>
    Dim fi() As String
    ''' <summary>
    ''' Records of moaref.cb split on "~"; each record's fields are separated by "`".
    ''' </summary>
    Dim l2moaref() As String

    ''' <summary>
    ''' Today's hesab total, converted implicitly from the file text.
    ''' </summary>
    Dim emrooz As Integer
    ''' <summary>
    ''' Index of the current customer's record in bedehi, or -1 when the customer has no record.
    ''' </summary>
    Dim bedehkar As Integer
    ''' <summary>
    ''' Builds the new content of bedehkar.cb before it is written in one pass.
    ''' </summary>
    Dim kolebedehkaran As String
    Dim times As String
    Public bedehi() As String
    ''' <summary>
    ''' Holds ComboBox1's index while the selection is cleared and restored.
    ''' </summary>
    Dim cmb As Integer

    Friend WithEvents Label425 As System.Windows.Forms.Label

    ''' <summary>
    ''' Recomputes the cash (Label393) and account (Label394) totals for the range between the two
    ''' pickers; DateTimePicker2 runs the same code, so a change to either end refreshes both
    ''' totals.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        Label393.Text = "0"
        Label394.Text = "0"
        ' Months are counted as year * 12 + month - 1, so a range may cross a year end, and each
        ' file name is built with the year of the month being read.
        Dim mah1 As Integer = DateTimePicker1.Value.Year * 12 + DateTimePicker1.Value.Month - 1
        Dim mah2 As Integer = DateTimePicker2.Value.Year * 12 + DateTimePicker2.Value.Month - 1
        If mah1 = mah2 And DateTimePicker2.Value.Day < DateTimePicker1.Value.Day Then
            MessageBox.Show("تاریخ شروع جلوتر از تاریخ پایان انتخاب شده است ! لطفا تاریخ را درست انتخاب نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf mah2 < mah1 Then
            MessageBox.Show("تاریخ شروع جلوتر از تاریخ پایان انتخاب شده است ! لطفا تاریخ را درست انتخاب نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' Example: a range from 28 March to 2 May reads month 3 days 28..31, month 4 days
            ' 0..31, and month 5 days 0..2.
            For j = mah1 To mah2
                Dim y As Integer = j \ 12
                Dim m As Integer = j Mod 12 + 1
                If mah1 = mah2 Then
                    ro1 = DateTimePicker1.Value.Day
                    ro2 = DateTimePicker2.Value.Day
                Else
                    If j = mah1 Then
                        ro1 = DateTimePicker1.Value.Day
                        ro2 = 31
                    ElseIf j > mah1 And j < mah2 Then
                        ro1 = 0
                        ro2 = 31
                    ElseIf j = mah2 And j > mah1 Then
                        ro1 = 0
                        ro2 = DateTimePicker2.Value.Day
                    End If
                End If
                ' Days that have no file add nothing, because FileExists is checked first; this
                ' also covers bounds past a short month's end.
                For i = ro1 To ro2
                    ' Month and day are written without leading zeros, for example
                    ' Year-3-5-naghd.cb, which matches the names Button40 creates.
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & y.ToString & "-" & m.ToString & "-" & i.ToString & "-naghd.cb") Then
                        ' The label text is the running total, and Val reads the leading number,
                        ' so a file holding "1500" adds 1500 and non-numeric content adds 0.
                        Label393.Text = Val(Label393.Text) + Val(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & y.ToString & "-" & m.ToString & "-" & i.ToString & "-naghd.cb"))
                    End If
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & y.ToString & "-" & m.ToString & "-" & i.ToString & "-hesab.cb") Then
                        Label394.Text = Val(Label394.Text) + Val(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & y.ToString & "-" & m.ToString & "-" & i.ToString & "-hesab.cb"))
                    End If
                Next
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same range total as DateTimePicker1_ValueChanged; the two bodies must be kept identical.
    ''' </summary>
    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        Label393.Text = "0"
        Label394.Text = "0"
        Dim mah1 As Integer = DateTimePicker1.Value.Year * 12 + DateTimePicker1.Value.Month - 1
        Dim mah2 As Integer = DateTimePicker2.Value.Year * 12 + DateTimePicker2.Value.Month - 1
        If mah1 = mah2 And DateTimePicker2.Value.Day < DateTimePicker1.Value.Day Then
            MessageBox.Show("تاریخ شروع جلوتر از تاریخ پایان انتخاب شده است ! لطفا تاریخ را درست انتخاب نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf mah2 < mah1 Then
            MessageBox.Show("تاریخ شروع جلوتر از تاریخ پایان انتخاب شده است ! لطفا تاریخ را درست انتخاب نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            For j = mah1 To mah2
                Dim y As Integer = j \ 12
                Dim m As Integer = j Mod 12 + 1
                If mah1 = mah2 Then
                    ro1 = DateTimePicker1.Value.Day
                    ro2 = DateTimePicker2.Value.Day
                Else
                    If j = mah1 Then
                        ro1 = DateTimePicker1.Value.Day
                        ro2 = 31
                    ElseIf j > mah1 And j < mah2 Then
                        ro1 = 0
                        ro2 = 31
                    ElseIf j = mah2 And j > mah1 Then
                        ro1 = 0
                        ro2 = DateTimePicker2.Value.Day
                    End If
                End If
                For i = ro1 To ro2
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & y.ToString & "-" & m.ToString & "-" & i.ToString & "-naghd.cb") Then
                        Label393.Text = Val(Label393.Text) + Val(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & y.ToString & "-" & m.ToString & "-" & i.ToString & "-naghd.cb"))
                    End If
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & y.ToString & "-" & m.ToString & "-" & i.ToString & "-hesab.cb") Then
                        Label394.Text = Val(Label394.Text) + Val(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & y.ToString & "-" & m.ToString & "-" & i.ToString & "-hesab.cb"))
                    End If
                Next
            Next
        End If
    End Sub

    Private Sub خروجToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles خروجToolStripMenuItem.Click
        Form8.Show()
    End Sub

    ''' <summary>
    ''' Builds the backup in temp\backup.cb, then asks where to save a copy; SaveFileDialog1_FileOk
    ''' does the copy.
    ''' </summary>
    Private Sub پشتیبانگیریToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles پشتیبانگیریToolStripMenuItem.Click
        ' The records below are appended, so the old temp file has to go first, or earlier backups
        ' would pile up inside it.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\temp\backup.cb") Then
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\temp\backup.cb")
        End If
        ' SearchTopLevelOnly keeps temp\backup.cb itself out of the backup; GetFiles is called
        ' again on each pass and for each read.
        For i = 0 To My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\", FileIO.SearchOption.SearchTopLevelOnly, "*.cb").Count - 1
            fn = My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\", FileIO.SearchOption.SearchTopLevelOnly, "*.cb").Item(i)
            ' Removes the folder path and the separator after it, so "...\Game Club\vijeh.cb"
            ' becomes "vijeh.cb".
            fn = fn.Substring(((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club").Length) + 1, fn.Length - ((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club").Length) - 1)
            ' Each record is name|content^; restore splits on these same two characters, so a file
            ' round-trips only while its content contains neither of them.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\temp\backup.cb", fn & "|" & My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.GetFiles(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\", FileIO.SearchOption.SearchTopLevelOnly, "*.cb").Item(i)) & "^", True)
        Next
        ' The default name is backup-day-month-year with no extension; FileOk adds ".cb".
        SaveFileDialog1.FileName = "backup-" + My.Computer.Clock.LocalTime.Day.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Year.ToString()
        ' If the dialog is cancelled, nothing is copied and temp\backup.cb stays in place until
        ' the next backup deletes it.
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' Overwrites any existing file at the chosen path.
        My.Computer.FileSystem.CopyFile(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\temp\backup.cb", SaveFileDialog1.FileName & ".cb", True)
        MessageBox.Show("پشتیبان گیری با موفقیت انجام شد", "Backup", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub بازیابیاطلاعاتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بازیابیاطلاعاتToolStripMenuItem.Click
        OpenFileDialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' Writes each name|content record of the chosen backup back into the Game Club folder.
    ''' </summary>
    Private Sub OpenFileDialog1_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog1.FileOk
        ' GetFullPath keeps the trailing separator, and the StartsWith check below relies on it,
        ' so a sibling folder such as "Game Club2" does not match.
        Dim baseDir As String = System.IO.Path.GetFullPath(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\")
        ' The backup ends with "^", so splitting leaves one empty last element; for "a|1^b|2^" the
        ' split gives three parts and j runs 0..1.
        For j = 0 To My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName).Split("^").Length - 2
            fi = My.Computer.FileSystem.ReadAllText(OpenFileDialog1.FileName).Split("^")(j).Split("|")
            ' Combine plus GetFullPath resolves ".." parts, so a record name that points outside
            ' the folder fails the check below and is skipped.
            Dim target As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(baseDir, fi(0)))
            If target.StartsWith(baseDir, StringComparison.OrdinalIgnoreCase) Then
                ' Replaces the whole file; the folder's other files that the backup does not
                ' mention are left as they are.
                My.Computer.FileSystem.WriteAllText(target, fi(1), False)
            End If
        Next
        MessageBox.Show("اطلاعات با موفقیت بازیابی شد", "Restore", MessageBoxButtons.OK, MessageBoxIcon.Information)
        MessageBox.Show("هم اکنون برنامه به صورت خودکار بسته خواهد شد .مجددا آن را اجرا نمایید", "Restore", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The app exits right after the two notices, so data that was read before the restore is
        ' not used again.
        Application.Exit()
    End Sub

    Private Sub Button39_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button39.Click
        ' Customer codes map to ComboBox1 indexes as code minus 101; for example, code 105 selects
        ' index 4. A non-numeric code gives Val 0, so the index is -101, which fails the check and
        ' leads to the error message.
        If Val(TextBox1.Text) - 100 - 1 >= 0 And Val(TextBox1.Text) - 100 - 1 < ComboBox1.Items.Count Then
            ComboBox1.SelectedIndex = Val(TextBox1.Text) - 100 - 1
            ' The button's caption is the only state that tells whether the next click adds the
            ' customer to the special list or removes them.
            If Button39.Text = "به مشتری ویژه تبدیل شود" Then
                ' Appends "~code", so vijeh.cb starts with "~" and splitting it yields an empty
                ' first element.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\vijeh.cb", "~" + TextBox1.Text, True)
                ListBox4.Items.Add(TextBox1.Text)
                MessageBox.Show("کاربر مورد نظر در لیست مشتریان ویژه قرار گرفت", "کاربر ویژه", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' Form3's default instance holds the shared special list, so it is reloaded from
                ' the file after each change.
                Form3.vijeh = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\vijeh.cb").Split("~")
                Button39.Text = "به مشتری عادی تبدیل شود"
                Label8.Visible = True
            ElseIf Button39.Text = "به مشتری عادی تبدیل شود" Then
                ' Empties vijeh.cb and writes back every entry of Form3.vijeh except the matching
                ' code; Form3.vijeh must already hold the current list.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\vijeh.cb", "", False)
                For j = 0 To Form3.vijeh.Length - 1
                    If TextBox1.Text = Form3.vijeh(j) Then
                        Button39.Text = "به مشتری عادی تبدیل شود"
                    Else
                        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\vijeh.cb", "~" & Form3.vijeh(j), True)
                    End If
                Next

                ' Drops from moaref.cb every record whose first "`" field equals the customer
                ' selected above; moaref.cb must exist, because ReadAllText is called before the
                ' delete.
                l2moaref = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\moaref.cb").Split("~")
                My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\moaref.cb")
                For j = 0 To l2moaref.Length - 1
                    If l2moaref(j).Split("`")(0) = ComboBox1.SelectedItem Then
                    Else
                        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\moaref.cb", "~" & l2moaref(j), True)
                    End If
                Next
                Label425.Text = "-"

                Label8.Visible = False
                ListBox4.Items.Remove(TextBox1.Text)
                MessageBox.Show("کاربر مورد نظر از لیست مشتریان ویژه حذف گردید", "کاربر ویژه", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Reloads Form3.vijeh from the rewritten file so the shared list matches it.
                Form3.vijeh = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\vijeh.cb").Split("~")
                Button39.Text = "به مشتری ویژه تبدیل شود"
                Label8.Visible = False
            Else
            End If
        Else
            MessageBox.Show("کاربری با این کد وجود ندارد", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Removes "-", "`" and "~", the characters the data files use as separators. Assigning Text
    ''' raises TextChanged again, but the second pass changes nothing, so it stops.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        TextBox2.Text = TextBox2.Text.Replace("-", "")
        TextBox2.Text = TextBox2.Text.Replace("`", "")
        TextBox2.Text = TextBox2.Text.Replace("~", "")
        TextBox2.Text = TextBox2.Text.Replace("--", "")
    End Sub

    Private Sub Button40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        TextBox3.Text = TextBox3.Text.Replace("-", "")
        TextBox3.Text = TextBox3.Text.Replace("`", "")
        TextBox3.Text = TextBox3.Text.Replace("~", "")
        TextBox3.Text = TextBox3.Text.Replace("--", "")
    End Sub

    ''' <summary>
    ''' Any non-numeric text, including an empty box, becomes "0"; the one extra TextChanged this
    ''' causes sees a number and does nothing.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        If Not IsNumeric(TextBox4.Text) Then
            TextBox4.Text = "0"
            TextBox4.SelectionStart = TextBox4.Text.Length
        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged
        If Not IsNumeric(TextBox5.Text) Then
            TextBox5.Text = "0"
            TextBox5.SelectionStart = TextBox5.Text.Length
        End If
    End Sub

    ''' <summary>
    ''' Opacity 0 means the form was locked, so the login form is shown without its Cancel button;
    ''' otherwise the form is only hidden and comes straight back.
    ''' </summary>
    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
        If Me.Opacity = 0 Then
            LoginForm1.Cancel.Visible = False
            LoginForm1.Show()
        Else
            Me.Show()
            Me.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Hides without changing Opacity, so the tray icon or menu brings the form back without a
    ''' login.
    ''' </summary>
    Private Sub PictureBox37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox37.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Same behaviour as the tray double-click.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click
        If Me.Opacity = 0 Then
            LoginForm1.Cancel.Visible = False
            LoginForm1.Show()
        Else
            Me.Show()
            Me.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Kills every running process named GC-Backup, then starts GC-Backup.exe from the
    ''' application folder and shows Form8.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim Proc() As Process = System.Diagnostics.Process.GetProcessesByName("GC-Backup")
        For Each P As Process In Proc
            P.Kill()
        Next

        Process.Start(My.Application.Info.DirectoryPath & "\GC-Backup.exe")
        Form8.Show()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' The form stays loaded but invisible; the tray handlers read Opacity 0 as locked, and hiding
    ''' Cancel means the login cannot just be dismissed.
    ''' </summary>
    Private Sub LockToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LockToolStripMenuItem.Click
        Me.Opacity = 0
        LoginForm1.Cancel.Visible = False
        passloc = 1
    End Sub

    Private Sub Label228_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label228.Click

    End Sub

    ''' <summary>
    ''' Shown only when license.cb exists. Example: if scode1 has length 8, scodenew1 is 3, scode2
    ''' has length 6 and scodenew2 is 4, the system code reads "83-67".
    ''' </summary>
    Private Sub وضعیتفعالسازیبرنامهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles وضعیتفعالسازیبرنامهToolStripMenuItem.Click
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\license.cb") Then
            MessageBox.Show("System code : " + scode1.Length.ToString + scodenew1.ToString + "-" + scode2.Length.ToString + (Val(scodenew2) + Val(scodenew1)).ToString + " *** purchased code : " + My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\license.cb"), "وضعیت فعال سازی", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    ''' <summary>
    ''' Both website items pass the same address to Process.Start, which lets the shell open it.
    ''' </summary>
    Private Sub وبسایتToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles وبسایتToolStripMenuItem1.Click, Label409.Click, PictureBox289.Click
        Process.Start("www.vendor.example")
    End Sub

    Private Sub وبسایتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles وبسایتToolStripMenuItem.Click
        Process.Start("www.vendor.example")
    End Sub

    ''' <summary>
    ''' Adds TextBox6's amount to the debt of the customer whose code is in TextBox1. The guard
    ''' skips empty, single-space and "0" amounts, and TextBox6_TextChanged already keeps the box
    ''' numeric.
    ''' </summary>
    Private Sub Button40_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button40.Click
        If TextBox6.Text <> "" And TextBox6.Text <> " " And TextBox6.Text <> "0" Then
            If ComboBox1.SelectedIndex > -1 Then
                kolebedehkaran = ""
                bedehkar = -1

                ' bedehkar.cb must exist; its records are code`amount, separated by "~".
                bedehi = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
                For j = 0 To bedehi.Length - 1
                    ' If the code appears more than once, the last match wins, and only that
                    ' record is replaced below.
                    If bedehi(j).Split("`")(0) = TextBox1.Text Then
                        bedehkar = j
                    End If
                Next

                ' Rewrites every other record followed by "~", then puts the customer's record
                ' last with no trailing "~". Example: "101`500~102`200", customer 101 and amount
                ' 300 give "102`200~101`800".
                For j = 0 To bedehi.Length - 1
                    If j = bedehkar Then
                    Else
                        kolebedehkaran = kolebedehkaran & bedehi(j) & "~"
                    End If
                Next

                If bedehkar <> -1 Then
                    ' The stored amount is text; adding a number to it makes Visual Basic convert
                    ' it, so "500" plus 300 gives 800 rather than joining the strings.
                    kolebedehkaran = kolebedehkaran & TextBox1.Text & "`" & (bedehi(bedehkar).Split("`")(1) + Val(TextBox6.Text)).ToString
                Else
                    kolebedehkaran = kolebedehkaran & TextBox1.Text & "`" & TextBox6.Text.ToString
                End If
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb", kolebedehkaran, False)

                ' Creates today's hesab file holding "0" when it is missing, so the read and
                ' conversion below always have a number.
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb") Then
                Else
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb", "0", False)
                End If
                emrooz = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb")
                ' The added debt also counts as today's account income, which the range totals
                ' later read back.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb", (emrooz + Val(TextBox6.Text)).ToString, False)

                If Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb") Then
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb", "", False)
                End If
                times = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb")
                ' Rewrites times.cb as the old text plus one record: code`timestamp and
                ' amount`note~. The note comes from InputBox, which returns an empty string when
                ' cancelled.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb", times & TextBox1.Text & "`" & My.Computer.Clock.LocalTime.ToString & " -- Ezafe shode " & " -- Mablagh " & TextBox6.Text.ToString & " Toman" & "`" & InputBox("", "توضیح مربوط به مبلغ افزوده شده به حساب مشتری").Replace("`", "").Replace("~", "") & "~", False)

                ' Label371 keeps a running on-screen sum of the amounts added.
                Label371.Text = Val(Label371.Text) + Val(TextBox6.Text)
                ListBox2.Items.Add(My.Computer.Clock.LocalTime.ToString & " -- Ezafe shode " & " -- Mablagh " & TextBox6.Text.ToString & " Toman")

                bedehi = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
                bedehkar2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")

                ' Refreshes today's cash and account labels from the files just written.
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                    Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
                End If
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb") Then
                    Label398.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb")
                End If
                timebedehi = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb").Split("~")
                MessageBox.Show("با موفقیت به حساب مشتری افزوده شد و یا در صورت موجودی کیف پول کسر گردید", "افزایش بدهی", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show("مشتری انتخاب نشده است", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
            ' Runs only when the amount guard passed, whether or not a customer was selected.
            TextBox6.Text = "0"
        End If
        ' Setting the index to -1 and back raises ComboBox1's selection-change events even when
        ' the index is unchanged, so anything tied to them runs again with the new file contents.
        cmb = ComboBox1.SelectedIndex
        ComboBox1.SelectedIndex = -1
        ComboBox1.SelectedIndex = cmb
    End Sub

    ''' <summary>
    ''' Keeps the amount box numeric; the Button40 guard relies on this.
    ''' </summary>
    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        If Not IsNumeric(TextBox6.Text) Then
            TextBox6.Text = "0"
            TextBox6.SelectionStart = TextBox6.Text.Length
        End If
    End Sub
End Class
