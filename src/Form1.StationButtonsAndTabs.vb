' Drives the main club window: each station button stores its station in stationnumber, disables
' this form, and opens Form3 or Form2 depending on the button's caption. Changing tabs reloads
' that tab's lists and labels from files in the Game Club folder under My Documents. Records in
' those files are split on "~", and fields on "-" or "`". Tabs 4 and 5 first ask for a password
' that must equal setting(3); a wrong answer sends the control back to tab 0. Form-level arrays
' and counters such as users, consoles, klog and kve are refilled here on every visit.
Imports System.Drawing.Drawing2D
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

   
    ''' <summary>
    ''' Button36 down to Button25 map to stations 25 up to 36 in reverse order, so Button36 is
    ''' station 25 and Button25 is station 36. Every handler below repeats these same steps with its
    ''' own pair.
    ''' </summary>
    Private Sub Button36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button36.Click
        ' The form is left disabled here, and nothing in these handlers enables it again.
        Me.Enabled = False
        ' Assigned before either form is shown, so anything reading stationnumber after the form
        ' opens sees this station.
        stationnumber = 25
        ' The caption alone picks the branch. The caption compared here clears onof(25) and opens
        ' Form3; any other caption opens Form2 and leaves onof untouched.
        If Button36.Text = "پایان" Then
            onof(25) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Me.Enabled = False
        ' Same pattern as above: Button35 is station 26.
        stationnumber = 26
        If Button35.Text = "پایان" Then
            ' The flag for this station is zeroed before Form3 appears.
            onof(26) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    Private Sub Button34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        Me.Enabled = False
        stationnumber = 27
        If Button34.Text = "پایان" Then
            onof(27) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        Me.Enabled = False
        stationnumber = 28
        If Button33.Text = "پایان" Then
            onof(28) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    Private Sub Button32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button32.Click
        Me.Enabled = False
        stationnumber = 29
        If Button32.Text = "پایان" Then
            onof(29) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        Me.Enabled = False
        stationnumber = 30
        If Button31.Text = "پایان" Then
            onof(30) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        Me.Enabled = False
        stationnumber = 31
        If Button30.Text = "پایان" Then
            onof(31) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        Me.Enabled = False
        stationnumber = 32
        If Button29.Text = "پایان" Then
            onof(32) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Me.Enabled = False
        ' Button28 is station 33; the station number always equals 61 minus the button number.
        stationnumber = 33
        If Button28.Text = "پایان" Then
            onof(33) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Me.Enabled = False
        stationnumber = 34
        If Button27.Text = "پایان" Then
            onof(34) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Me.Enabled = False
        stationnumber = 35
        If Button26.Text = "پایان" Then
            onof(35) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Me.Enabled = False
        stationnumber = 36
        If Button25.Text = "پایان" Then
            onof(36) = 0
            Form3.Show()

        Else
            Form2.Show()

        End If
    End Sub

    ''' <summary>
    ''' Runs on every tab change. Both panels are shown again and TextBox1 is cleared, and then only
    ''' the block matching the new SelectedIndex loads data. Tabs other than 3 to 7 get just this
    ''' reset.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        Panel1.Visible = True
        Panel2.Visible = True
        TextBox1.Text = ""
        If TabControl1.SelectedIndex = 3 Then
            ' The record at Length-2 is treated as the last real user. For example, "~a-1~b-2~"
            ' splits into four parts, index 2 is "b-2", and lun(1) is "2". Adding 1 then converts
            ' the text numerically, so Label365 shows 3.
            luser = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
            lun = luser(luser.Length - 2).Split("-")
            Label365.Text = lun(1) + 1
            users = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
            ComboBox3.Items.Clear()
            ' Starting at 1 skips the part before the first "~". A trailing "~" yields an empty
            ' name, which Remove("") then drops; Remove only deletes the first such entry.
            For i = 1 To users.Length - 1
                un = users(i).Split("-")
                ComboBox3.Items.Add(un(0))
            Next
            ComboBox3.Items.Remove("")
        End If

        If TabControl1.SelectedIndex = 4 Then
            If InputBox("رمز عبور را وارد نمایید", "password") = setting(3) Then
                ' Panel2 is hidden only on a matching answer; it was made visible at the top of
                ' this handler.
                Panel2.Visible = False
                ComboBox1.Items.Clear()
                users = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
                bedehkar2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
                timebedehi = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb").Split("~")
                pardakht = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pardakht.cb").Split("~")
                bedehi2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
                pard = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pardakht.cb")
                ' Fills a field on Form3, not on this form. Empty entries are kept in the array
                ' but left out of ListBox4.
                Form3.vijeh = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\vijeh.cb").Split("~")
                ListBox4.Items.Clear()
                For c = 0 To Form3.vijeh.Length - 1
                    If Form3.vijeh(c) <> "" Then
                        ListBox4.Items.Add(Form3.vijeh(c))

                    End If
                Next
                For i = 1 To users.Length - 1
                    un = users(i).Split("-")
                    ComboBox1.Items.Add(un(0))

                Next
                ComboBox1.Items.Remove("")
            Else
                Panel2.Visible = True
                ' Setting SelectedIndex to 0 raises this handler again for tab 0, which only
                ' resets the panels and textbox. Back in this call, the later index checks see 0
                ' and skip their blocks.
                TabControl1.SelectedIndex = 0

            End If


        End If
        If TabControl1.SelectedIndex = 5 Then
            If InputBox("رمز عبور را وارد نمایید", "password") = setting(3) Then
                Panel1.Visible = False


                ' Daily file names are year-month-day with no zero padding. If today's file is
                ' missing, Label387 and Label388 keep whatever text they held before.
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then Label387.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-hesab.cb") Then Label388.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-hesab.cb")

                ' On the first of the month, the previous day's figures are looked up in last
                ' month's day-31 file, then in its day-30 file. If neither exists, Label389 and
                ' Label390 keep their earlier text.
                If My.Computer.Clock.LocalTime.Day = 1 Then
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & (My.Computer.Clock.LocalTime.Month - 1).ToString & "-" & 31.ToString & "-naghd.cb") Then
                        Label389.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & (My.Computer.Clock.LocalTime.Month - 1).ToString & "-" & 31.ToString & "-naghd.cb")
                    Else
                        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & (My.Computer.Clock.LocalTime.Month - 1).ToString & "-" & 30.ToString & "-naghd.cb") Then
                            Label389.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & (My.Computer.Clock.LocalTime.Month - 1).ToString & "-" & 30.ToString & "-naghd.cb")
                        End If
                    End If
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & (My.Computer.Clock.LocalTime.Month - 1).ToString & "-" & 31.ToString & "-hesab.cb") Then
                        Label390.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & (My.Computer.Clock.LocalTime.Month - 1).ToString & "-" & 31.ToString & "-hesab.cb")
                    Else
                        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & (My.Computer.Clock.LocalTime.Month - 1).ToString & "-" & 30.ToString & "-hesab.cb") Then
                            Label390.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & (My.Computer.Clock.LocalTime.Month - 1).ToString & "-" & 30.ToString & "-hesab.cb")
                        End If
                    End If
                Else
                    ' On any other day, the previous day is simply Day-1 in the same month and
                    ' year.
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & (My.Computer.Clock.LocalTime.Day - 1).ToString & "-naghd.cb") Then
                        Label389.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & (My.Computer.Clock.LocalTime.Day - 1).ToString & "-naghd.cb")

                    End If
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & (My.Computer.Clock.LocalTime.Day - 1).ToString & "-hesab.cb") Then
                        Label390.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & (My.Computer.Clock.LocalTime.Day - 1).ToString & "-hesab.cb")

                    End If
                End If
                tedadbedehkaran = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
                ' Both totals restart at 0 on each visit, so repeated visits do not stack counts.
                Label391.Text = 0
                Label392.Text = 0
                ListBox3.Items.Clear()
                ' Every record, including the first and last, must contain a "`" and a numeric
                ' second field. Otherwise Split(...)(1) or the numeric comparison throws. For
                ' example, records "x`5" and "y`0" give a count of 1, a sum of 5, and only x in
                ' ListBox3.
                For i = 0 To tedadbedehkaran.Length - 1
                    If tedadbedehkaran(i).Split("`")(1) > 0 Then
                        Label391.Text = Val(Label391.Text) + 1
                    End If
                    If tedadbedehkaran(i).Split("`")(1) > 0 Then
                        ' Val of the label plus the field text is numeric addition under late
                        ' binding, not string joining.
                        Label392.Text = Val(Label392.Text) + tedadbedehkaran(i).Split("`")(1)

                    End If
                    If tedadbedehkaran(i).Split("`")(1) > 0 Then
                        ListBox3.Items.Add(tedadbedehkaran(i).Split("`")(0))
                    End If
                Next
                ' ListBox5 is cleared only when bardasht.cb exists. Without the file, the list
                ' keeps its earlier items. Index 0 is skipped as in the user lists.
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bardasht.cb") Then
                    ListBox5.Items.Clear()
                    bardasht = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bardasht.cb").Split("~")
                    For i = 1 To bardasht.Length - 1
                        ListBox5.Items.Add(bardasht(i))
                    Next
                End If
                ' consoles.cb must have at least 13 "~" fields. Field 12 goes to Label461 and
                ' fields 0 to 11 to the other labels.
                consoles = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\consoles.cb").Split("~")
                Label461.Text = consoles(12)
                Label446.Text = consoles(0)
                Label445.Text = consoles(1)
                Label450.Text = consoles(2)
                Label449.Text = consoles(3)
                Label454.Text = consoles(4)
                Label453.Text = consoles(5)
                Label458.Text = consoles(6)
                Label457.Text = consoles(7)
                Label525.Text = consoles(8)
                Label527.Text = consoles(9)
                Label529.Text = consoles(10)
                Label531.Text = consoles(11)

                ' customs is not loaded in this handler. It must already hold at least four
                ' entries, each with at least twelve "~" fields, because field 11 is read from
                ' each.
                Label526.Text = customs(0).Split("~")(11)
                Label528.Text = customs(1).Split("~")(11)
                Label530.Text = customs(2).Split("~")(11)
                Label532.Text = customs(3).Split("~")(11)
                ' mojod ends as 1 only when the invoice file for DateTimePicker4's date exists.
                ' Label504 is then the number of "`" separators, so "a`b`" gives 3 parts and shows
                ' 2. Without the file, Label504 keeps its old value.
                mojod = 0
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & DateTimePicker4.Value.Year.ToString & "-" & DateTimePicker4.Value.Month.ToString & "-" & DateTimePicker4.Value.Day.ToString & "-factor.cb") Then
                    factors = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & DateTimePicker4.Value.Year.ToString & "-" & DateTimePicker4.Value.Month.ToString & "-" & DateTimePicker4.Value.Day.ToString & "-factor.cb").Split("`")
                    Label504.Text = factors.Length - 1
                    mojod = 1
                End If
            Else
                ' Mirrors the tab 4 refusal: Panel1 is reshown, and the jump to tab 0 re-enters
                ' this handler.
                Panel1.Visible = True
                TabControl1.SelectedIndex = 0

            End If
        End If
        If TabControl1.SelectedIndex = 6 Then
            ListBox6.Items.Clear()
            usl = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
            ' Stops at Length-2, so the part after the last "~" is never listed. Each entry shows
            ' field 1 before field 0.
            For i = 1 To usl.Length - 2
                ListBox6.Items.Add(usl(i).Split("-")(1) & " - " & usl(i).Split("-")(0))
            Next
            ListBox8.Items.Clear()
            usvl = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\moaref.cb").Split("~")
            For i = 1 To usvl.Length - 1
                ' VB's And evaluates both sides even for an empty record. This is harmless because
                ' Split on "" returns one element. Records with field 0 equal to "0" are skipped,
                ' and only those whose third field contains "/" are listed, so those records need
                ' at least three "`" fields.
                If usvl(i) <> "" And usvl(i).Split("`")(0) <> "0" Then
                    If usvl(i).Split("`")(2).Contains("/") Then
                        ListBox8.Items.Add(usvl(i).Split("`")(0) & " - " & usvl(i).Split("`")(2))

                    End If
                End If
            Next
        End If
        If TabControl1.SelectedIndex = 7 Then

            users = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
            ComboBox2.Items.Clear()
            For i = 1 To users.Length - 1
                un = users(i).Split("-")
                ComboBox2.Items.Add(un(0))
            Next
            ComboBox2.Items.Remove("")
            ' Label418 shows the whole khadamatvijeh.cb text unchanged, and keeps its old text
            ' when the file is absent.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh.cb") Then Label418.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh.cb")
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh-log.cb") Then
                klog = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh-log.cb").Split("~")
                ListBox7.Items.Clear()
                ' Skips the last "~" part of the log. klog is reused by the totals further down
                ' under the same file-exists test, so it is always freshly loaded there.
                For i = 0 To klog.Length - 2

                    ListBox7.Items.Add(klog(i))
                Next
            End If
            ListBox9.Items.Clear()
            ListBox11.Items.Clear()
            ListBox10.Items.Clear()
            ' Each kala.cb record needs a "-". Fields 0 and 1 are joined into both ListBox9 and
            ' ListBox11, while ListBox10 is only cleared.
            kvl = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\kala.cb").Split("~")
            For i = 0 To kvl.Length - 2
                ListBox9.Items.Add(kvl(i).Split("-")(0) & " - " & kvl(i).Split("-")(1))
                ListBox11.Items.Add(kvl(i).Split("-")(0) & " - " & kvl(i).Split("-")(1))
            Next
            ListBox12.Items.Clear()
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb") Then
                ' Label474 shows when sell.cb was created, not when it was last written.
                Label474.Text = My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb").CreationTime.ToString

                gozaresh = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb").Split("*")
                For i = 0 To kvl.Length - 2
                    For j = 0 To gozaresh.Length - 1
                        ' This is a substring test, so a sale entry counts for every product name
                        ' it contains. A product "A" is also counted in entries naming "AB".
                        If gozaresh(j).Contains(kvl(i).Split("-")(0)) Then
                            tedad += 1

                        End If
                    Next
                    ' Str puts a leading space before the count. tedad is reset right after, so
                    ' each product's count starts from zero.
                    ListBox12.Items.Add(kvl(i).Split("-")(0) & " *** " & Str(tedad) & " عدد")
                    tedad = 0
                Next
            End If
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh-log.cb") Then
                For i = 0 To klog.Length - 2

                    ' Today's date is converted to text by late binding; a midnight Date converts
                    ' without a time part. Val reads the amount before the first "T", so
                    ' "1500T..." adds 1500.
                    If klog(i).Contains(System.DateTime.Today) Then kve += Val(klog(i).Split("T")(0))
                    ' Yesterday and the picked date are matched in the short date form the log's
                    ' time stamps are written in.
                    If klog(i).Contains(My.Computer.Clock.LocalTime.AddDays(-1).ToShortDateString) Then kvd += Val(klog(i).Split("T")(0))
                    If klog(i).Contains(DateTimePicker3.Value.ToShortDateString) Then kvs += Val(klog(i).Split("T")(0))
                Next
                ' The three sums are shown and then reset to 0, so the next visit to this tab
                ' totals from scratch instead of adding to these values.
                Label473.Text = kve
                Label471.Text = kvd
                Label468.Text = kvs
                kvd = 0
                kve = 0
                kvs = 0

            End If
        End If

    End Sub

    ''' <summary>
    ''' Walks the installed decoder list and returns the first codec whose FormatID equals the given
    ''' format's Guid. It returns Nothing when none matches, so callers must handle a null result.
    ''' </summary>
    Private Function GetEncoder(ByVal format As System.Drawing.Imaging.ImageFormat) As System.Drawing.Imaging.ImageCodecInfo

        Dim codecs As System.Drawing.Imaging.ImageCodecInfo() = System.Drawing.Imaging.ImageCodecInfo.GetImageDecoders()

        Dim codec As System.Drawing.Imaging.ImageCodecInfo
        For Each codec In codecs
            If codec.FormatID = format.Guid Then
                Return codec
            End If
        Next codec
        Return Nothing

    End Function
End Class
