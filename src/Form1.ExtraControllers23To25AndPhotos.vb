' Bills extra-controller time into the day's cash file, logs cash withdrawals, and manages member
' photos under the Game Club folder in My Documents. Each of the three checkbox handlers works the
' same way when its box is cleared. It turns its label's time into a charge and rounds that to
' whole hundreds. It then adds the charge to a per-day total file, zeroes the matching slot of
' hour2/minute2/second2 and shows the new total. Photo handlers save, show, back up and restore
' JPEG files named after a member code. The users array must be loaded before ComboBox2 selections
' are made.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' users holds one string per ComboBox2 item, in the same order, with fields separated by "-";
    ''' un holds the fields of the currently selected entry.
    ''' </summary>
    Dim users(), un(), bardasht() As String

    Private Sub CheckBox25_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        ' Runs only when the box is cleared, so checking it again does not bill. Label151
        ' holds two colon-separated numeric fields; a missing second field counts as 0.
        If CheckBox25.Checked = False Then
            ' The first field times 60 plus the second gives one combined count, which is scaled
            ' by setting(1)/60. With "1:30" and setting(1) = 6000, that is 90 * 100 = 9000.
            md = (Val(Label151.Text.Split(":")(0)) * 60 + Val((Label151.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' The left side is the tens digit times ten (floor to tens minus floor to hundreds).
            ' Any nonzero tens digit rounds the charge up to the next hundred; otherwise it drops
            ' to the hundred below. For example, 1234 gives 1230 - 1200 = 30, so the charge
            ' becomes 1300, while 1205 gives 0, so it becomes 1200. The units digit never causes
            ' rounding up.
            If (10 * Int(md / 10) - (100 * Int(md / 100))) >= 1 Then
                ' Algebraically this is floor-to-hundreds plus 100, since the tens amount is added
                ' and then subtracted again.
                md = (10 * Int(md / 10) + 100) - (10 * Int(md / 10) - (100 * Int(md / 100)))
            Else
                md = (100 * Int(md / 100))
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The daily file name uses unpadded year-month-day, so a new file starts each calendar
            ' day. A missing file is seeded with "0" so the read below always has a number to
            ' convert.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            ' The file text is converted to Integer on assignment; the sum is then written back,
            ' overwriting the old total rather than appending.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Clears slot 23's stored time once it has been billed, so the same period is not
            ' counted again.
            hour2(23) = 0
            minute2(23) = 0
            second2(23) = 0
            ' Resets the display, which no longer has a colon-separated form after this.
            Label151.Text = "0"
            ' Label397 shows the updated daily total straight from the file just written.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub

    Private Sub CheckBox24_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        ' Same billing steps as CheckBox25, but for Label149 and counter slot 24.
        If CheckBox24.Checked = False Then
            md = (Val(Label149.Text.Split(":")(0)) * 60 + Val((Label149.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' Same tens-digit rounding as above: 870 has tens part 70, so it becomes 900, while
            ' 900 stays 900.
            If (10 * Int(md / 10) - (100 * Int(md / 100))) >= 1 Then
                md = (10 * Int(md / 10) + 100) - (10 * Int(md / 10) - (100 * Int(md / 100)))
            Else
                md = (100 * Int(md / 100))
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 24 belongs to this checkbox; clearing it stops the billed time from being
            ' counted twice.
            hour2(24) = 0
            minute2(24) = 0
            second2(24) = 0
            Label149.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub

    Private Sub CheckBox27_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        ' Same billing steps as CheckBox25, but for Label161 and counter slot 25.
        If CheckBox27.Checked = False Then

            md = (Val(Label161.Text.Split(":")(0)) * 60 + Val((Label161.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' Rounds to hundreds by the tens digit, e.g. 2010 becomes 2100 and 2009 becomes 2000.
            If (10 * Int(md / 10) - (100 * Int(md / 100))) >= 1 Then
                md = (10 * Int(md / 10) + 100) - (10 * Int(md / 10) - (100 * Int(md / 100)))
            Else
                md = (100 * Int(md / 100))
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 25 is reset after billing, in line with the other two handlers.
            hour2(25) = 0
            minute2(25) = 0
            second2(25) = 0
            Label161.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub

    Private Sub Button41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button41.Click
        OpenFileDialog2.ShowDialog()
    End Sub

    Private Sub OpenFileDialog2_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog2.FileOk
        ' Only previews the chosen file; nothing is copied into the photos folder here.
        PictureBox201.ImageLocation = OpenFileDialog2.FileName
    End Sub

    Private Sub Button42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button42.Click
        OpenFileDialog3.ShowDialog()
    End Sub

    Private Sub OpenFileDialog3_FileOk(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles OpenFileDialog3.FileOk
        ' Loads the chosen image and re-encodes it as JPEG at quality 30 on the 0 to 100 scale,
        ' giving a smaller stored file.
        Dim img As New Bitmap(OpenFileDialog3.FileName)

        ' GetEncoder is passed the JPEG format; its result supplies the codec used by Save below.
        Dim jgpEncoder As System.Drawing.Imaging.ImageCodecInfo = GetEncoder(System.Drawing.Imaging.ImageFormat.Jpeg)

        Dim myEncoder As System.Drawing.Imaging.Encoder = System.Drawing.Imaging.Encoder.Quality

        Dim myEncoderParameters As New System.Drawing.Imaging.EncoderParameters(1)
        Dim myEncoderParameter As New System.Drawing.Imaging.EncoderParameter(myEncoder, 30L)

        myEncoderParameter = New System.Drawing.Imaging.EncoderParameter(myEncoder, 30L)
        myEncoderParameters.Param(0) = myEncoderParameter
        ' The file is named by TextBox1's text plus ".jpg" in the photos folder, overwriting any
        ' earlier photo for that code. The photos folder must already exist.
        img.Save((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\photos\" + TextBox1.Text + ".jpg").Replace("\", System.IO.Path.DirectorySeparatorChar), jgpEncoder, myEncoderParameters)
        ' Points the preview at the saved copy, so clicking it opens the compressed file rather
        ' than the original.
        PictureBox152.ImageLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\photos\" + TextBox1.Text + ".jpg"
        MessageBox.Show("تصویر کاربر با موفقیت تغییر یافت", "Game Club", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub PictureBox152_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox152.Click
        ' An empty ImageLocation means no file is shown, so there is nothing to open.
        If PictureBox152.ImageLocation <> "" Then
            ' Opens the file with the program Windows associates with .jpg.
            Process.Start(PictureBox152.ImageLocation)
        End If
    End Sub

    Private Sub Button43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button43.Click
        ' The TextChanged handler below turns empty or non-numeric text into "0", so the "0" test
        ' is what rejects a blank amount.
        If TextBox7.Text <> "" And TextBox7.Text <> " " And TextBox7.Text <> "0" Then
            ListBox5.Items.Add("Mablagh : " + TextBox7.Text + " Toman ---- " + My.Computer.Clock.LocalTime.ToString)

            ' Entries are appended with a leading "~" and no newline, so the file is one line of
            ' "~"-separated records.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\bardasht.cb", "~Mablagh : " + TextBox7.Text + " Toman ---- " + My.Computer.Clock.LocalTime.ToString, True)
            MessageBox.Show("مبلغ برداشت شده ثبت گردید", "Game club", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Setting the text to empty fires TextChanged, which puts "0" back in the box.
            TextBox7.Text = ""
        End If
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        ' Enter records the entry the same way Button43 does.
        If e.KeyChar = ChrW(Keys.Enter) Then
            ListBox5.Items.Add("Mablagh : " + TextBox7.Text + " Toman ---- " + My.Computer.Clock.LocalTime.ToString)

            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\bardasht.cb", "~Mablagh : " + TextBox7.Text + " Toman ---- " + My.Computer.Clock.LocalTime.ToString, True)
            MessageBox.Show("مبلغ برداشت شده ثبت گردید", "Game club", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TextBox7.Text = ""
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        ' Any non-numeric text, including an empty box, is replaced with "0"; this also fires
        ' TextChanged once more, and "0" passes.
        If IsNumeric(TextBox7.Text) = False Then
            TextBox7.Text = "0"
            TextBox7.SelectionStart = TextBox7.Text.Length
        End If
    End Sub

    Private Sub ListBox6_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox6.SelectedIndexChanged
        If ListBox6.SelectedIndex <> -1 Then
            ' The photo name is the selected item's text up to its first space, looked up as a
            ' .jpg in the photos folder.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\photos\" + ListBox6.SelectedItem.ToString.Split(" ")(0) + ".jpg") Then
                PictureBox204.ImageLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\photos\" + ListBox6.SelectedItem.ToString.Split(" ")(0) + ".jpg"
            Else
                ' Clearing ImageLocation makes the click handler ignore clicks on the default
                ' picture.
                PictureBox204.ImageLocation = ""
                PictureBox204.Image = My.Resources.user
            End If
        End If
    End Sub

    Private Sub PictureBox204_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox204.Click
        If PictureBox204.ImageLocation <> "" Then
            Process.Start(PictureBox204.ImageLocation)
        End If
    End Sub


    Private Sub پشتیبانگیریازToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles پشتیبانگیریازToolStripMenuItem.Click
        FolderBrowserDialog1.Description = "مسیری را که میخواهید پشتیبان در آنجا ذخیره شود را انتخاب نمایید"
        ' Nothing is copied unless the user confirms a folder.
        If FolderBrowserDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If
        ' Copies the whole photos folder into a "GC-images-backup" subfolder of the chosen folder,
        ' overwriting files of the same name.
        My.Computer.FileSystem.CopyDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\photos", FolderBrowserDialog1.SelectedPath + "\GC-images-backup", True)
        MessageBox.Show("پشتیبان گیری تصاویر با موفقیت انجام شد", "Backup", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub بازیابیاطلاعاتتصاویرToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles بازیابیاطلاعاتتصاویرToolStripMenuItem.Click
        If MessageBox.Show("آیا مطمئن هستید که میخواهید تصاویر را بازیابی نمایید ؟", "Game Club", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            FolderBrowserDialog1.Description = "پوشه حاوی تصاویر را انتخاب نمایید"
            ' Cancel restores nothing; a chosen folder is judged only by the path text below.
            If FolderBrowserDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
            ' Any path containing "GC-images-backup" anywhere is accepted as a backup folder.
            If FolderBrowserDialog1.SelectedPath.Contains("GC-images-backup") Then
                ' The existing photos folder is deleted with all its contents before the copy, so
                ' after a restore it holds only the backup's files.
                My.Computer.FileSystem.DeleteDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\photos", FileIO.DeleteDirectoryOption.DeleteAllContents)
                My.Computer.FileSystem.CopyDirectory(FolderBrowserDialog1.SelectedPath, My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\photos", True)
                MessageBox.Show(" بازیابی تصاویر با موفقیت انجام شد", "Restore", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                MessageBox.Show(" پوشه تصاویر اشتباه انتخاب شده است", "Restore", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End If

    End Sub

    Private Sub TextBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        If e.KeyChar = ChrW(Keys.Enter) Then
            ' Member codes start at 101 for combo index 0: code 105 gives (105 - 100) - 1 = 4,
            ' which is accepted only if the list has at least five entries.
            If ((Val(TextBox8.Text) - 100) - 1) >= 0 And ((Val(TextBox8.Text) - 100) - 1) < ComboBox2.Items.Count Then
                ' Selecting the index triggers ComboBox2_SelectedIndexChanged, which rewrites
                ' TextBox8 from the users entry.
                ComboBox2.SelectedIndex = (Val(TextBox8.Text) - 100) - 1
            Else
                MessageBox.Show("کاربری با این کد وجود ندارد", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
                TextBox8.Text = ""
            End If
        End If
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        ' Removes "-", "`", "~" and spaces so the code stays a plain number. Each assignment
        ' changes the text and fires this handler again, until there is nothing left to strip.
        TextBox8.Text = TextBox8.Text.Replace("-", "")
        TextBox8.Text = TextBox8.Text.Replace("`", "")
        TextBox8.Text = TextBox8.Text.Replace("~", "")
        TextBox8.Text = TextBox8.Text.Replace("--", "")
        TextBox8.Text = TextBox8.Text.Replace(" ", "")
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        ' The second "-"-separated field of the users entry is used as the member number. users
        ' must have at least as many entries as the combo box has items.
        un = users(ComboBox2.SelectedIndex).Split("-")
        ' The string field plus 1 is added as a number, so an entry of "name-104" shows 105 in
        ' TextBox8.
        TextBox8.Text = un(1) + 1
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        ' Non-numeric or empty text is replaced with "0", so code that reads TextBox9 always gets
        ' a number.
        If IsNumeric(TextBox9.Text) = False Then
            TextBox9.Text = "0"
            TextBox9.SelectionStart = TextBox9.Text.Length
        End If
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        ' Same rule as TextBox9: anything non-numeric becomes "0".
        If IsNumeric(TextBox10.Text) = False Then
            TextBox10.Text = "0"
            TextBox10.SelectionStart = TextBox10.Text.Length
        End If
    End Sub

End Class
