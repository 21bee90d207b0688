' Runs the club form's licence countdown, its e-mail report to the manager, customer renaming and
' the rental records, all kept in "~"-, "`"- and "*"-separated text files under Documents\Game
' Club. Timer4 adds one used day to a registry counter whenever the day of the month changes, and
' stops the countdown once the used count passes the limit. Timer5 builds an HTML report of cash,
' console usage and snack sales, leaves it with its subject in files, and then starts the sender
' helper. The rename and rental handlers rewrite their whole file, then reload the arrays and
' lists from disk, so each list index stays one below its array index. Both timers and the
' code-transfer menu do anything only when lice is "ultim".
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The registry value holds "limit'used", and either part may carry %, $ and &amp; characters,
    ''' which are removed before Val reads the number.
    ''' </summary>
    Private Sub Timer4_Tick(sender As Object, e As EventArgs) Handles Timer4.Tick
        If lice = "ultim" Then
            ' em.cb holds the day of the month of the last increment, so the counter moves at most
            ' once for each change of that number.
            If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\em.cb") = My.Computer.Clock.LocalTime.Day.ToString Then
            Else
                ' Takes the used part after the apostrophe, strips the filler characters and adds
                ' one; a value with no apostrophe makes index 1 fail.
                Dim num2 As String = (Val(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MicrosoftM", Nothing).ToString.Split("'")(1).Replace("%", "").Replace("$", "").Replace("&", "")) + 1).ToString
                Dim num3 As String = ""
                ' Each digit is followed by the character at the same position here, so a count of
                ' 12 becomes "1%2$"; this literal has six characters, so the count can have at
                ' most six digits.
                Dim str As String = "%$&%$&"
                Dim num1 As Integer = num2.Length - 1
                For num4 As Integer = 0 To num1
                    num3 = num3 & num2(num4) & str(num4)
                Next
                ' Rewrites only the used part and keeps the limit text before the apostrophe as it
                ' was.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MicrosoftM", My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MicrosoftM", Nothing).ToString.Split("'")(0) & "'" & num3, Microsoft.Win32.RegistryValueKind.String)
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\em.cb", My.Computer.Clock.LocalTime.Day.ToString, False)
            End If

            ' Expires once used exceeds the limit; with a limit of 30, day 31 stops it, and
            ' stopping the timer shows the message only once.
            If Val(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MicrosoftM", Nothing).ToString.Split("'")(1).Replace("%", "").Replace("$", "").Replace("&", "")) > Val(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MicrosoftM", Nothing).ToString.Split("'")(0).Replace("%", "").Replace("$", "").Replace("&", "")) Then
                Timer4.Stop()
                MessageBox.Show("لایسنس خریداری شده شما به اتمام رسیده است")
            End If
        End If
    End Sub

    ''' <summary>
    ''' The transfer warns that the current activation code will be disabled, so Form16 opens only
    ''' after an explicit Yes.
    ''' </summary>
    Private Sub انتقالکدفعالسازToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles انتقالکدفعالسازToolStripMenuItem.Click
        If lice = "ultim" Then
            If scode1 = Nothing Then
                MessageBox.Show("برای دیدن این قسمت لطفا یک بار از برنامه خارج شوید")
            Else
                If MessageBox.Show(" در صورت تایید ، کد فعال ساز حاضر غیر فعال خواهد شد ! آیا میخواهید ادامه دهید ؟", "توجه توجه !", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                    Form16.Show()
                End If
            End If
        Else
            MessageBox.Show("کاربر گرامی : امکان انتقال کد فعال ساز به سیستم دیگر فقط در نسخه حرفه ای موجود میباشد", "نکته", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If
    End Sub
#Region "Declarations"
    'taraz
    ''' <summary>
    ''' users comes from users.cb split on "~"; entry 0 is never shown, so ComboBox1 index n maps to
    ''' users(n + 1), and each entry is "name-field-field".
    ''' </summary>
    Dim pardakht() As String
    Dim bedehi2() As String
    Dim pard As String
    'endtaraz
    'hesabha
    'end hesabha
    'user
    Dim ed2 As String
    'end user
    'khadamat vijeh
    Dim nameed As String
    ''' <summary>
    ''' Rental records split on "`"; element 0 is whatever comes before the first backtick, so
    ''' records start at index 1.
    ''' </summary>
    Dim ejare(), ejedit As String
#End Region
    ''' <summary>
    ''' Any running sender helper is killed first, so only the one started at the end of this tick
    ''' is left running.
    ''' </summary>
    Private Sub Timer5_Tick(sender As Object, e As EventArgs) Handles Timer5.Tick
        If lice = "ultim" Then
            Dim proc2() As Process = Process.GetProcessesByName("GameClub SendMail")
            For Each proc5 In proc2
                proc5.Kill()
            Next
            mailtext = ""
            ' The text of TextBox38 goes unquoted into the paragraph's dir attribute.
            mailtext &= "<p dir=" & TextBox38.Text & ">"
            mailtext &= "<b>تا تاریخ و ساعت : " & My.Computer.Clock.LocalTime.ToString & "</b><br><br>"
            ' The daily files are named year-month-day with no zero padding; a missing file is
            ' reported as 0.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then
                mailtext &= "دریافت نقدی امروز : " & My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") & "<br>"
            Else
                mailtext &= "دریافت نقدی امروز : 0<br>"
            End If
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-hesab.cb") Then
                mailtext &= "بستانکاری امروز : " & My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-hesab.cb") & "<br>"
            Else
                mailtext &= "بستانکاری امروز : 0<br>"
            End If
            mailtext &= "------------------------------------------<br>"
            mailtext &= "<b>گزارش تفکیکی کارکرد کنسول ها : </b><br><br>"
            ' consoles.cb needs at least 13 "~" fields; fields 0 to 11 are usage totals and field
            ' 12 is the start of the period.
            consoles = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\consoles.cb").Split("~")
            mailtext &= "از تاریخ و ساعت : " & consoles(12) & "<br><br>"
            mailtext &= "PS 3 : " & consoles(0) & "<br>"
            mailtext &= "PS 4 : " & consoles(1) & "<br>"
            mailtext &= "Xbox360 : " & consoles(2) & "<br>"
            mailtext &= "one : " & consoles(3) & "<br>"
            mailtext &= "بیلیارد : " & consoles(4) & "<br>"
            mailtext &= "فوتبال دستی : " & consoles(5) & "<br>"
            mailtext &= "پینگ پنگ : " & consoles(6) & "<br>"
            mailtext &= "VR : " & consoles(7) & "<br>"
            ' Before this tick runs, customs must hold at least four records, each with twelve or
            ' more "~" fields; field 11 names the custom console.
            mailtext &= CStr(customs(0).Split("~")(11)) & " : " & consoles(8) & "<br>"
            mailtext &= CStr(customs(1).Split("~")(11)) & " : " & consoles(9) & "<br>"
            mailtext &= CStr(customs(2).Split("~")(11)) & " : " & consoles(10) & "<br>"
            mailtext &= CStr(customs(3).Split("~")(11)) & " : " & consoles(11) & "<br><br>"
            mailtext &= "-----------------------------------------<br>"
            mailtext &= "<b>گزارش بوفه : </b><br><br>"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh-log.cb") Then
                klog = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh-log.cb").Split("~")
                Dim j5 As Integer
                ' The last split element is skipped because the file ends with a "~". An entry
                ' counts when it contains today's date as text, and its amount is the number
                ' before the first "T", so "25000T..." adds 25000.
                For j5 = 0 To klog.Length - 2
                    If klog(j5).Contains(Date.Today()) Then
                        kve += Val(klog(j5).Split("T")(0))
                    End If
                Next
                ' Str puts a leading space before a positive number.
                mailtext &= "فروش امروز بوفه : " & Str(kve) & "<br>"
                kve = 0
            Else
                mailtext &= "فروش امروز بوفه : 0<br><br>"
            End If
            mailtext &= "-----------------------------------------<br>"
            mailtext &= "<b>گزارش تفکیکی فروش بوفه : </b><br><br>"
            ' The creation time of sell.cb is shown as the start of the sales period.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb") Then
                mailtext &= "از تاریخ و ساعت : " & My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb").CreationTime.ToString & "<br><br>"
                Dim c1 As Integer
                Dim c2 As Integer
                gozaresh = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb").Split("*")
                kvl = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\kala.cb").Split("~")
                ' For each item in kala.cb (its trailing "~" element is skipped), the name before
                ' the first "-" is counted in every "*" sale entry that contains it as a
                ' substring.
                For c1 = 0 To kvl.Length - 2
                    For c2 = 0 To gozaresh.Length - 1
                        If gozaresh(c2).Contains(kvl(c1).Split("-")(0)) Then
                            tedad += 1
                        End If
                    Next
                    mailtext &= kvl(c1).Split("-")(0) & " *** " & Str(tedad) & " عدد<br>"
                    tedad = 0
                Next
            End If
            mailtext &= "</br>"
            mailtext &= "----------------------------------------------------------<br>"
            mailtext &= "<b>Created By Game Club Accounting v7.0</b><br>"
            mailtext &= "vendor.example</b>"

            mailtext &= "</p>"
            ' The body and subject are written to files before the helper starts; each file is
            ' overwritten, not appended to.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\mailtext.cb", mailtext, False)
            mailcounter = Val(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\mailcounter.cb"))
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\mailsubject.cb", "گزارش شماره " & Str(mailcounter) & "  صندوق نرم افزار مدیریت کلوپ", False)
            Process.Start(My.Application.Info.DirectoryPath & "\GameClub SendMail.exe")
        End If
    End Sub

    Private Sub گزارشایمیلهایارسالیبهمدیرToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles گزارشایمیلهایارسالیبهمدیرToolStripMenuItem.Click
        Form17.Show()
    End Sub

    ''' <summary>
    ''' Renaming keeps the second and third "-" fields of the old record and drops any later ones.
    ''' </summary>
    Private Sub PictureBox336_Click(sender As Object, e As EventArgs) Handles PictureBox336.Click
        If ComboBox1.SelectedIndex = -1 Then
        Else
            ed2 = ""
            nameed = InputBox("نام و نام خانوادگی جدید را وارد نمایید", "Game Club").Replace("-", "").Replace("`", "").Replace("~", "")
            If String.IsNullOrEmpty(nameed) = False Then
                nameed &= "-" & users(ComboBox1.SelectedIndex + 1).Split("-")(1) & "-" & users(ComboBox1.SelectedIndex + 1).Split("-")(2)
                Dim j As Integer
                ' Rebuilds the file from every element except the empty one after the final "~";
                ' with users {"", "A-5-3", ""} and index 0 renamed to B, the file becomes
                ' "~B-5-3~".
                For j = 0 To users.Length - 2
                    If j = ComboBox1.SelectedIndex + 1 Then
                        ed2 &= nameed & "~"
                    Else
                        ed2 &= users(j) & "~"
                    End If
                Next
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb", ed2, False)
                users = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
                MessageBox.Show("نام کاربر تغییر یافت", "Game club", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ComboBox1.Items.Clear()
                ' Reloads the user, debt, time, payment and special-customer data from disk, so
                ' the arrays match the files just written.
                users = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
                bedehkar2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
                timebedehi = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb").Split("~")
                pardakht = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pardakht.cb").Split("~")

                bedehi2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
                pard = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pardakht.cb")

                ' Form3.vijeh is refreshed here too, and its empty entries are left out of
                ' ListBox4.
                Form3.vijeh = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\vijeh.cb").Split("~")
                ListBox4.Items.Clear()
                Dim c10 As Integer
                For c10 = 0 To Form3.vijeh.Length - 1
                    If Form3.vijeh(c10) = "" Then
                    Else
                        ListBox4.Items.Add(Form3.vijeh(c10))
                    End If
                Next
                Dim i As Integer
                For i = 1 To users.Length - 1
                    un = users(i).Split("-")
                    ComboBox1.Items.Add(un(0))
                Next
                ' Drops one empty name, such as the one from the trailing element.
                ComboBox1.Items.Remove("")
            End If
        End If
    End Sub

    Private Sub PictureBox335_Click(sender As Object, e As EventArgs) Handles PictureBox335.Click
        Form12.Show()
    End Sub

    Private Sub بروزرسانیToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles بروزرسانیToolStripMenuItem.Click, ToolStripMenuItem1.Click, PictureBox290.Click
        Form12.Show()
    End Sub
    'khadamat vijeh
    Private Sub Button53_Click(sender As Object, e As EventArgs) Handles Button53.Click
        ' Only the customer name is required; a "~" or "`" in any field would shift the fields of
        ' that record or split it in two.
        If TextBox28.Text = "" Then
            MessageBox.Show("نام مشتری را وارد نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' Appends one record of nine "~" fields, whose last field is "True" or "False" from
            ' CheckBox74; ListBox13_SelectedIndexChanged reads fields 0 to 8 by position.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\ejare.cb", "`" & TextBox28.Text & "~" & TextBox29.Text & "~" & TextBox30.Text & "~" & TextBox31.Text & "~" & TextBox32.Text & "~" & TextBox33.Text & "~" & TextBox34.Text & "~" & TextBox35.Text & "~" & CheckBox74.Checked.ToString, True)
            MessageBox.Show("اطلاعات ثبت گردید", "Game club", MessageBoxButtons.OK, MessageBoxIcon.Information)
            TextBox28.Text = ""
            TextBox29.Text = ""
            TextBox30.Text = ""
            ' Resets the fields to their default texts for the next entry.
            TextBox31.Text = "کارت ملی"
            TextBox32.Text = ""
            TextBox33.Text = "ساعت 11 دهم بهمن"
            TextBox34.Text = "ساعت 12 چهارده بهمن"
            TextBox35.Text = "0"
        End If
    End Sub

    Private Sub TabControl4_SelectedIndexChanged(sender As Object, e As EventArgs) Handles TabControl4.SelectedIndexChanged
        ' Refreshes the rental list only on the second tab; when ejare.cb is missing, the list and
        ' the ejare array keep their previous contents.
        If TabControl4.SelectedIndex = 1 Then
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\ejare.cb") Then
                ListBox13.Items.Clear()
                ejare = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\ejare.cb").Split("`")
                Dim i As Integer
                For i = 1 To ejare.Length - 1
                    ListBox13.Items.Add(ejare(i).Split("~")(0))
                Next
            End If
        End If
    End Sub

    Private Sub ListBox13_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox13.SelectedIndexChanged
        If ListBox13.SelectedIndex = -1 Then
        Else
            ' List index n is record n + 1, because element 0 comes before the first backtick.
            Label493.Text = ejare(ListBox13.SelectedIndex + 1).Split("~")(0)
            Label494.Text = ejare(ListBox13.SelectedIndex + 1).Split("~")(1)
            TextBox36.Text = ejare(ListBox13.SelectedIndex + 1).Split("~")(2)
            Label496.Text = ejare(ListBox13.SelectedIndex + 1).Split("~")(3)
            TextBox37.Text = ejare(ListBox13.SelectedIndex + 1).Split("~")(4)
            Label498.Text = ejare(ListBox13.SelectedIndex + 1).Split("~")(5)
            Label499.Text = ejare(ListBox13.SelectedIndex + 1).Split("~")(6)
            Label500.Text = ejare(ListBox13.SelectedIndex + 1).Split("~")(7)
            ' Only the exact text "True" shows the record as settled in green; anything else shows
            ' red.
            If ejare(ListBox13.SelectedIndex + 1).Split("~")(8) = "True" Then
                Label501.Text = "تسویه شده"
                Label501.ForeColor = Color.Green
            Else
                Label501.Text = "عدم تسویه"
                Label501.ForeColor = Color.Red
            End If
        End If
    End Sub

    Private Sub Button54_Click(sender As Object, e As EventArgs) Handles Button54.Click
        If ListBox13.SelectedIndex = -1 Then
        Else
            ejedit = ""
            Dim i As Integer
            ' Writes back every record except the selected one, each with its "`" restored; with
            ' records r1, r2, r3 and r2 selected, the file becomes "`r1`r3".
            For i = 1 To ejare.Length - 1
                If i = ListBox13.SelectedIndex + 1 Then
                Else
                    ejedit &= "`" & ejare(i)
                End If
            Next
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\ejare.cb", ejedit, False)
            MessageBox.Show("مورد انتخاب شده حذف گردید", "Game Club", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ListBox13.Items.Clear()
            ' Reloads from the file just written, so the list and the array stay aligned for later
            ' selections.
            ejare = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\ejare.cb").Split("`")
            Dim j As Integer
            For j = 1 To ejare.Length - 1
                ListBox13.Items.Add(ejare(j).Split("~")(0))
            Next
        End If
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are disposed only on an explicit dispose; Finally makes sure the base
            ' form's cleanup always runs.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
