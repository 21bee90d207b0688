' Front-desk form logic that keeps all of its data in text files under the Game Club folder in My
' Documents. Records inside a file are separated by "~", fields inside a debt, payment or referral
' record by a backtick, and fields of a user record by "-". Registering a customer appends them to
' the user file and opens a zero debt record. It can also mark them special, save a compressed
' photo, and bump the chosen referrer's counter, which can grant or extend special status.
' Selecting a customer, from the combo box or by typing a code and pressing Enter, fills the debt,
' credit, time, payment, special and referral displays from form-level arrays. A payment rewrites
' the debt record, logs the payment, adds to the day's cash file, and then reloads those arrays so
' later lookups see the new values.
Imports System.Text
Imports System.Drawing.Imaging
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Registers the customer typed into the form only after the operator confirms, since the
    ''' record cannot be removed afterwards.
    ''' </summary>
    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button37.Click
        If MessageBox.Show("توجه : پس از ثبت امکان حذف مشخصات وجود ندارد", "آیا از صحیح بودن مشخصات وارد شده اطمینان دارید ؟", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' The whole user file is read and rewritten with the new record appended. The record
            ' holds TextBox2 and TextBox3 joined by a space, then the new code from Label365, then
            ' TextBox4, and ends with "~".
            newuser = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb", newuser & TextBox2.Text & " " & TextBox3.Text & "-" & Label365.Text & "-" & TextBox4.Text & "~", False)
            ' The new customer's debt record starts at zero. It is prefixed with "~" because debt
            ' records are joined by separators, with none after the last one.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb", "~" & Label365.Text & "`0", True)
            ' All three cached debt arrays are refreshed so that lookups and payments in this
            ' session see the new customer.
            bedehi2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
            bedehi = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
            bedehkar2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
            If CheckBox1.Checked Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\vijeh.cb", "~" & Label365.Text, True)
            ' A photo is saved only when one was chosen, and the bitmap is read again from
            ' OpenFileDialog2's file rather than taken from the picture box.
            If PictureBox201.ImageLocation <> "" Then
                Dim img As New Bitmap(OpenFileDialog2.FileName)
                Dim _myImageCodecInfo As ImageCodecInfo
                Dim myEncoder As System.Drawing.Imaging.Encoder
                Dim myEncoderParameters As EncoderParameters
                Dim myEncoderParameter As EncoderParameter
                _myImageCodecInfo = GetEncoder(ImageFormat.Jpeg)
                myEncoder = System.Drawing.Imaging.Encoder.Quality
                myEncoderParameters = New EncoderParameters(1)
                ' JPEG quality 30 keeps files small. The file is named photos\<code>.jpg, which is
                ' the exact name the selection handlers check for.
                myEncoderParameter = New EncoderParameter(myEncoder, 30)
                myEncoderParameter = New EncoderParameter(myEncoder, 30)
                myEncoderParameters.Param(0) = myEncoderParameter
                img.Save((My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\photos\" & Label365.Text & ".jpg").Replace("\", System.IO.Path.DirectorySeparatorChar), _myImageCodecInfo, myEncoderParameters)
            End If
            MessageBox.Show("کاربر جدید ثبت شد", "کابر جدید", MessageBoxButtons.OK, MessageBoxIcon.Information)
            luser = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
            ' Every user record ends with "~", so the last split element is empty and Length - 2
            ' is the record just written. Its second field is the code, so a code of "105" puts
            ' 106 in Label365 for the next registration.
            lun = luser(luser.Length - 2).Split("-")
            Label365.Text = lun(1) + 1
            TextBox2.Text = ""
            TextBox3.Text = ""
            TextBox4.Text = ""
            unumber = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
            ' The displayed customer count is the split length minus two.
            Label396.Text = unumber.Length - 2
            PictureBox201.ImageLocation = ""
            If ComboBox3.SelectedIndex = -1 Then Exit Sub
            '=================== Set moaref ================'
            kolemoaref = ""
            ' A value of -1 means the selected referrer has no record in the referral file yet.
            moaref = -1
            lmoaref = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\moaref.cb").Split("~")
            ' The loop never stops early, so the last matching record wins if the name appears
            ' twice.
            For k = 0 To lmoaref.Length - 1
                If lmoaref(k).Split("`")(0) = ComboBox3.SelectedItem Then
                    moaref = k
                End If
            Next

            ' Every other record is copied with "~" after it. The referrer's updated record is
            ' appended last with no separator, so the file stays separator-joined.
            For i = 0 To lmoaref.Length - 1
                If i = moaref Then Continue For
                kolemoaref &= lmoaref(i) & "~"
            Next

            If moaref <> -1 Then
                ' A referral record is referrer`count`expiry, where expiry is "0" or "month/day".
                ' When this referral brings the count to setting(5), the count resets to 0 and
                ' special status is granted or extended by setting(6) months.
                If Val(lmoaref(moaref).Split("`")(1)) + 1 = Val(setting(5)) Then
                    ' The referrer already has an expiry, so it is extended from the stored month
                    ' and its day is replaced by today's day.
                    If lmoaref(moaref).Split("`")(2) <> "0" Then
                        un2 = users(ComboBox3.SelectedIndex).Split("-")
                        codm = un2(1) + 1
                        MessageBox.Show("  زمان ماندن کاربر شماره " & codm & " در لیست ویژه تمدید گردید ", "Game Club", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' Months past 12 wrap only once. For example, stored month 11 with
                        ' setting(6) = 3 gives 14, which is written as "2/<today's day>".
                        If Val(lmoaref(moaref).Split("`")(2).Split("/")(0)) + Val(setting(6)) > 12 Then
                            kolemoaref = kolemoaref + ComboBox3.SelectedItem + "`" + "0" + "`" + (Val(lmoaref(moaref).Split("`")(2).Split("/")(0) + Val(setting(6))) - 12).ToString + "/" + My.Computer.Clock.LocalTime.Day.ToString
                        Else
                            kolemoaref = kolemoaref + ComboBox3.SelectedItem + "`" + "0" + "`" + Val(lmoaref(moaref).Split("`")(2).Split("/")(0) + Val(setting(6))).ToString + "/" + My.Computer.Clock.LocalTime.Day.ToString
                        End If
                    Else
                        ' This is a new special customer. The code is derived as in the selection
                        ' handler, second field plus one, from the users entry at ComboBox3's
                        ' index, and is appended to the special list.
                        un2 = users(ComboBox3.SelectedIndex).Split("-")
                        codm = un2(1) + 1
                        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\vijeh.cb", "~" & codm, True)
                        MessageBox.Show(" کاربر شماره " & codm & " در لیست ویژه قرار گرفت ", "Game Club", MessageBoxButtons.OK, MessageBoxIcon.Information)
                        ' The expiry counts from the current month. For example, month 10 plus 6
                        ' gives 16, which becomes "4/<day>".
                        If My.Computer.Clock.LocalTime.Month + Val(setting(6)) > 12 Then
                            kolemoaref = kolemoaref + ComboBox3.SelectedItem + "`" + "0" + "`" + (My.Computer.Clock.LocalTime.Month + Val(setting(6)) - 12).ToString + "/" + My.Computer.Clock.LocalTime.Day.ToString
                        Else
                            kolemoaref = kolemoaref + ComboBox3.SelectedItem + "`" + "0" + "`" + (My.Computer.Clock.LocalTime.Month + Val(setting(6))).ToString + "/" + My.Computer.Clock.LocalTime.Day.ToString
                        End If
                    End If
                Else
                    ' Below the threshold only the count grows and the expiry is kept, so
                    ' "Ali`2`0" becomes "Ali`3`0".
                    If lmoaref(moaref).Split("`")(2) <> "0" Then
                        kolemoaref = kolemoaref + ComboBox3.SelectedItem + "`" + (Val(lmoaref(moaref).Split("`")(1)) + 1).ToString + "`" + lmoaref(moaref).Split("`")(2)
                    Else
                        kolemoaref = kolemoaref + ComboBox3.SelectedItem + "`" + (Val(lmoaref(moaref).Split("`")(1)) + 1).ToString + "`" + "0"
                    End If
                End If
            Else
                ' A referrer's first referral creates a record with count 1 and no expiry.
                kolemoaref = kolemoaref + ComboBox3.SelectedItem + "`" + "1" + "`" + "0"
            End If
            ' The referral file is overwritten with the rebuilt list.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\moaref.cb", kolemoaref, False)
        End If
    End Sub

    Private Sub تنظیماتToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles تنظیماتToolStripMenuItem.Click
        Form4.Show()
    End Sub

    ''' <summary>
    ''' Shows everything known about the customer picked in ComboBox1, using the cached arrays plus
    ''' a fresh read of the referral file.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Debt, credit and referral displays are reset first, so a customer without matching
        ' records shows 0, 0 and "-".
        Label435.Text = "0"
        Label371.Text = "0"
        Label425.Text = "-"
        ' Nothing is loaded when the selection is cleared, so only the reset values remain.
        If ComboBox1.SelectedIndex = -1 Then Exit Sub
        un = users(ComboBox1.SelectedIndex).Split("-")
        ' The code is the second field plus one. Assigning TextBox1 also runs its TextChanged
        ' handler, which strips separator characters.
        TextBox1.Text = un(1) + 1
        ' The users array is indexed here by code minus 100, and its third field goes to Label367.
        Label367.Text = users(TextBox1.Text - 100).Split("-")(2)
        ' A customer without a debt record keeps "0". If several records match, the last one wins.
        For i = 0 To bedehkar2.Length - 1
            If bedehkar2(i).Split("`")(0) = TextBox1.Text Then
                Label371.Text = bedehkar2(i).Split("`")(1)
            End If
        Next
        ListBox2.Items.Clear()
        ' Time records are code`a`b and are listed as "a ==> b".
        For i = 0 To timebedehi.Length - 1
            If timebedehi(i).Split("`")(0) = TextBox1.Text Then
                ListBox2.Items.Add(timebedehi(i).Split("`")(1) & " ==> " & timebedehi(i).Split("`")(2))
            End If
        Next
        ListBox1.Items.Clear()
        For i = 0 To pardakht.Length - 1
            If pardakht(i).Split("`")(0) = TextBox1.Text Then
                ListBox1.Items.Add(pardakht(i).Split("`")(1))
            End If
        Next
        Label8.Visible = False
        ' A customer whose code is in Form3.vijeh is shown as special, and Button39 is labelled to
        ' offer the opposite conversion.
        For i = 0 To Form3.vijeh.Length - 1
            If TextBox1.Text = Form3.vijeh(i) Then
                Label8.Visible = True
                Button39.Text = "به مشتری عادی تبدیل شود"
            End If
        Next
        If Label8.Visible = False Then
            Button39.Text = "به مشتری ویژه تبدیل شود"
        End If
        ' Falls back to a built-in image when no photo file exists for the code.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\photos\" & TextBox1.Text & ".jpg") Then
            PictureBox152.ImageLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\photos\" & TextBox1.Text & ".jpg"
        Else
            PictureBox152.ImageLocation = ""
            PictureBox152.Image = My.Resources.user
        End If
        ' Referral status is read straight from the file. Label425 shows the third field, either
        ' "0" or the "month/day" expiry.
        moaref = -1
        lmoaref = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\moaref.cb").Split("~")
        For i = 0 To lmoaref.Length - 1
            If lmoaref(i).Split("`")(0) = ComboBox1.SelectedItem Then
                moaref = i
            End If
        Next
        If moaref <> -1 Then
            Label425.Text = lmoaref(moaref).Split("`")(2)
        End If
        ' A negative balance is credit, so "-2000" shows 2000 in Label435 and 0 as debt. Because
        ' Label371 then reads "0", Button38 refuses further payments for this customer.
        If Val(Label371.Text) < 0 Then
            Label435.Text = Label371.Text.Replace("-", "")
            Label371.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Pressing Enter in TextBox1 looks the typed code up as a customer.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(13) Then
            ' A code maps to combo index code - 101, so code 101 selects index 0 and code 100 is
            ' rejected.
            If Val(TextBox1.Text) - 100 - 1 >= 0 And Val(TextBox1.Text) - 100 - 1 < ComboBox1.Items.Count Then

                ' Changing the index raises SelectedIndexChanged, which does the full refresh. The
                ' special and photo steps below also run when the index is unchanged and no event
                ' is raised.
                ComboBox1.SelectedIndex = Val(TextBox1.Text) - 100 - 1
                Label8.Visible = False
                For i = 0 To Form3.vijeh.Length - 1
                    If TextBox1.Text = Form3.vijeh(i) Then
                        Label8.Visible = True
                        Button39.Text = "به مشتری عادی تبدیل شود"
                    End If
                Next
                If Label8.Visible = False Then
                    Button39.Text = "به مشتری ویژه تبدیل شود"
                End If
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\photos\" & TextBox1.Text & ".jpg") Then
                    PictureBox152.ImageLocation = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\photos\" & TextBox1.Text & ".jpg"
                Else
                    ' Uses a different built-in image from the one the selection handler shows.
                    PictureBox152.Image = My.Resources.add_male_user_256
                End If
            Else
                MessageBox.Show("مشتری با این کد وجود ندارد", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
                TextBox1.Text = ""
            End If
        End If

    End Sub

    ''' <summary>
    ''' Strips "-", "`", "~" and spaces so the code can never add separator characters to the
    ''' records it is compared with or written into.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox1.Text = TextBox1.Text.Replace("-", "")
        TextBox1.Text = TextBox1.Text.Replace("`", "")
        TextBox1.Text = TextBox1.Text.Replace("~", "")
        TextBox1.Text = TextBox1.Text.Replace("--", "")
        TextBox1.Text = TextBox1.Text.Replace(" ", "")
    End Sub

    ''' <summary>
    ''' Pays off part of the selected customer's debt and records the payment and the day's cash.
    ''' </summary>
    Private Sub Button38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button38.Click
        ' The amount must not be empty, a single space or "0".
        If TextBox5.Text <> "" And TextBox5.Text <> " " And TextBox5.Text <> "0" Then
            bedehi2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
            kolebedehkaran2 = ""
            ' Relies on Label371 from the last selection, which also reads "0" for customers
            ' holding credit.
            If Label371.Text = "0" Then
                MessageBox.Show("بدهی ندارد ", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
                TextBox5.Text = "0"
            Else
                bedehkar3 = -1
                ' The last matching debt record wins, as in the other lookups.
                For j = 0 To bedehi2.Length - 1
                    If bedehi2(j).Split("`")(0) = TextBox1.Text Then
                        bedehkar3 = j
                    End If
                Next
                For i = 0 To bedehi2.Length - 1
                    If i = bedehkar3 Then Continue For
                    kolebedehkaran2 &= bedehi2(i) & "~"
                Next
                If bedehkar3 <> -1 Then
                    ' New balance is the old balance minus the payment, with VB converting the
                    ' strings. For example, 5000 minus 2000 is stored as "3000", and an
                    ' overpayment stores a negative balance.
                    kolebedehkaran2 &= TextBox1.Text & "`" & (bedehi2(bedehkar3).Split("`")(1) - TextBox5.Text).ToString
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb", kolebedehkaran2, False)
                    ' The payment file is rewritten from pard, the cached text reloaded after each
                    ' successful payment, plus "~code`timestamp -- Mablagh X Toman".
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pardakht.cb", pard & "~" & TextBox1.Text & "`" & My.Computer.Clock.LocalTime.ToString & " -- Mablagh " & TextBox5.Text & " Toman", False)
                    ListBox1.Items.Add(My.Computer.Clock.LocalTime.ToString & " -- Mablagh " & TextBox5.Text & " Toman")
                    MessageBox.Show("مبلغ مورد نظر از بدهی کاربر کم شد", "پرداخت", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' Keeps the displayed debt in step with the stored one.
                    Label371.Text -= TextBox5.Text
                    ' The daily cash file name joins year, month and day with hyphens and no zero
                    ' padding. It starts at "0" when missing so the sum below has a base.
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
                    emrooz2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
                    ' Adds the payment to the day's running cash total, so 5000 plus 2000 writes
                    ' "7000". The amount is converted as the balance above converts it, so "1,000"
                    ' adds 1000.
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (Val(emrooz2) + CDbl(TextBox5.Text)).ToString, False)
                    TextBox5.Text = "0"
                Else
                    MessageBox.Show("بدهی ندارد ", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' With no debt record nothing was written, so the reload is skipped and
                    ' control jumps to the credit display.
                    GoTo ta
                End If
            End If
            ' Reloads every cache so later selections and payments in this session use the updated
            ' files.
            bedehkar2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
            timebedehi = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb").Split("~")
            pardakht = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pardakht.cb").Split("~")
            bedehi2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
            pard = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pardakht.cb")
            For i = 0 To bedehkar2.Length - 1
                If bedehkar2(i).Split("`")(0) = TextBox1.Text Then
                    Label371.Text = bedehkar2(i).Split("`")(1)
                End If
            Next
            ListBox2.Items.Clear()
            For i = 0 To timebedehi.Length - 1
                If timebedehi(i).Split("`")(0) = TextBox1.Text Then
                    ' Only the second field of each time record is listed here, not the "a ==> b"
                    ' form used on selection.
                    ListBox2.Items.Add(timebedehi(i).Split("`")(1))
                End If
            Next
            ListBox1.Items.Clear()
            For i = 0 To pardakht.Length - 1
                If pardakht(i).Split("`")(0) = TextBox1.Text Then
                    ListBox1.Items.Add(pardakht(i).Split("`")(1))
                End If
            Next
            ' Refreshes today's cash total and the day's hesab file value, each only if its file
            ' exists.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-hesab.cb") Then Label398.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-hesab.cb")
        End If
' Reached after a payment, after the jump above, or when the amount was rejected. It turns a
' negative balance into a credit display, as the selection handler does.
ta:
        If Val(Label371.Text) < 0 Then
            Label435.Text = Label371.Text.Replace("-", "")
            Label371.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Charges the selected customer's wallet: the amount in TextBox27 is taken off the balance in
    ''' bedehkar.cb (a negative balance is credit, shown in Label435), logged in pardakht.cb and
    ''' added to the day's cash, as Button38 does for a payment.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button50.Click
        If ComboBox1.SelectedIndex = -1 Then
            MessageBox.Show("ابتدا مشتری را انتخاب نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf Val(TextBox27.Text) <= 0 Then
            MessageBox.Show("مبلغ شارژ را وارد نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            bedehi2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
            kolebedehkaran2 = ""
            bedehkar3 = -1
            For j = 0 To bedehi2.Length - 1
                If bedehi2(j).Split("`")(0) = TextBox1.Text Then bedehkar3 = j
            Next
            For i = 0 To bedehi2.Length - 1
                If i <> bedehkar3 Then kolebedehkaran2 &= bedehi2(i) & "~"
            Next
            If bedehkar3 <> -1 Then
                kolebedehkaran2 &= TextBox1.Text & "`" & (Val(bedehi2(bedehkar3).Split("`")(1)) - Val(TextBox27.Text)).ToString
            Else
                kolebedehkaran2 &= TextBox1.Text & "`" & (-Val(TextBox27.Text)).ToString
            End If
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb", kolebedehkaran2, False)
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pardakht.cb", "~" & TextBox1.Text & "`" & My.Computer.Clock.LocalTime.ToString & " -- Mablagh " & TextBox27.Text & " Toman", True)
            emrooz2 = My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & emrooz2) = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & emrooz2, "0", False)
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & emrooz2, (Val(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & emrooz2)) + Val(TextBox27.Text)).ToString, False)
            Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & emrooz2)
            MessageBox.Show("کیف پول مشتری به مبلغ " & TextBox27.Text & " تومان شارژ شد", "شارژ کیف پول", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TextBox27.Text = "0"
            ' Reloads the caches and shows the customer again, with the new credit in Label435.
            bedehkar2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
            pardakht = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pardakht.cb").Split("~")
            pard = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pardakht.cb")
            ComboBox1_SelectedIndexChanged(ComboBox1, EventArgs.Empty)
        End If
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        If IsNumeric(TextBox27.Text) = False Then
            TextBox27.Text = "0"
            TextBox27.SelectionStart = TextBox27.Text.Length
        End If
    End Sub

    Private Sub دربارهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles دربارهToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Shows the current local date and time on every tick.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Label395.Text = My.Computer.Clock.LocalTime.ToString
    End Sub
End Class
