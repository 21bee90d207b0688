' When one of seven checkboxes is cleared, its handler reads the two colon-separated fields of the
' paired label, prices them at the rate held in setting(1), and rounds the price to a multiple of
' one hundred. The charge is announced in a message box and added to a per-day running total kept
' as plain text in a file under the user's Documents folder. The day's total is then shown in
' Label397. Each handler finally zeroes one slot of the hour2, minute2 and second2 arrays and sets
' its label to "0". All handlers share the md and emrooz5 fields as scratch space, so each handler
' recomputes both and uses nothing left from another call.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox43 As System.Windows.Forms.CheckBox
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents CheckBox38 As System.Windows.Forms.CheckBox
    Friend WithEvents Label219 As System.Windows.Forms.Label
    Friend WithEvents CheckBox39 As System.Windows.Forms.CheckBox
    Friend WithEvents Label221 As System.Windows.Forms.Label
    Friend WithEvents CheckBox40 As System.Windows.Forms.CheckBox
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents CheckBox41 As System.Windows.Forms.CheckBox
    Friend WithEvents Label233 As System.Windows.Forms.Label

    ''' <summary>
    ''' Handles CheckBox34 by billing the time in Label199 and then clearing timer slot 34; the six
    ''' handlers below repeat these steps with their own label and slot.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        ' CheckedChanged fires on both ticking and clearing; only clearing is billed, and ticking
        ' the box does nothing in this handler.
        If CheckBox34.Checked = False Then
            '----------------
            md = CInt((Val(Label199.Text.Split(":")(0)) * 60 + Val((Label199.Text & ":").Split(":")(1))) * (setting(1) / 60))
            ' md was priced just above as (first field × 60 + second field) × setting(1) / 60,
            ' with CInt rounding halves to even: "1:30" at "6000" gives 90 × 100 = 9000. This test
            ' isolates the tens digit: Int(md/10)*10 keeps tens and up, Int(md/100)*100 keeps
            ' hundreds and up, and their difference is the tens digit times ten.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                ' Adding 100 minus the tens part lands on the next hundred up: 3750 gives 3750 +
                ' 100 - 50 = 3800, and 9099 gives 9090 + 100 - 90 = 9100.
                md = CInt(Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100))
            Else
                ' Tens digit zero: round down to the hundred, dropping any units, so 9000 stays
                ' 9000 and 9005 becomes 9000.
                md = CInt(Int(md / 100) * 100)
            End If

            ' MessageBox.Show is modal, so the file is updated only after the user closes the
            ' notice; the text reports the charge in toman and says it was added to the till.
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The cash file lives in a Game Club folder under Documents and is named
            ' year-month-day-naghd.cb without zero padding; the path is rebuilt from LocalTime on
            ' every call.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                ' A new day starts with a total of "0" so the read below has a number to convert.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            ' Read, add, then overwrite: WriteAllText with append False replaces the file's
            ' contents, so it holds a single running total rather than a list of charges.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Zeroes this station's hour, minute and second slots; this happens only after the
            ' charge has been stored.
            hour2(34) = 0
            minute2(34) = 0
            second2(34) = 0
            Label199.Text = "0"
            '-------------
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = True Then
                ' The displayed total is the stored file text, not emrooz5 + md, so Label397
                ' matches exactly what was written.
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same billing steps for CheckBox36, reading Label209 and clearing timer slot 36; Val takes
    ''' the leading number of each field and gives 0 for text that doesn't start with one.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        If CheckBox36.Checked = False Then
            '----------------
            md = CInt((Val(Label209.Text.Split(":")(0)) * 60 + Val((Label209.Text & ":").Split(":")(1))) * (setting(1) / 60))
            ' Worked case: "0:45" at a rate of "5000" prices 45 × 5000 / 60 = 3750; its tens part
            ' is 3750 - 3700 = 50, which is at least 1, so it rounds up.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                md = CInt(Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100))
            Else
                ' Reached when the tens digit is 0, including a zero charge: "0:00" prices 0 and
                ' stays 0.
                md = CInt(Int(md / 100) * 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Existence is checked before reading because ReadAllText throws on a missing file.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Timer slot 36 matches this checkbox's number.
            hour2(36) = 0
            minute2(36) = 0
            second2(36) = 0
            Label209.Text = "0"
            '----------------------
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox39 bills Label221 but clears timer slot 37; from here on the slot index differs from
    ''' the checkbox number except for CheckBox40.
    ''' </summary>
    Private Sub CheckBox39_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox39.CheckedChanged
        If CheckBox39.Checked = False Then
            '---------------------
            md = CInt((Val(Label221.Text.Split(":")(0)) * 60 + Val((Label221.Text & ":").Split(":")(1))) * (setting(1) / 60))
            ' Example where units are dropped: a raw 4208 has tens part 4200 - 4200 = 0, so it
            ' goes to the else branch and becomes 4200.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                md = CInt(Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100))
            Else
                md = CInt(Int(md / 100) * 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            hour2(37) = 0
            minute2(37) = 0
            second2(37) = 0
            Label221.Text = "0"
            '-----------------------
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox38 bills Label219 and clears timer slot 38.
    ''' </summary>
    Private Sub CheckBox38_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox38.CheckedChanged
        If CheckBox38.Checked = False Then
            '-----------------------
            md = CInt((Val(Label219.Text.Split(":")(0)) * 60 + Val((Label219.Text & ":").Split(":")(1))) * (setting(1) / 60))
            ' Example with a rate that does not divide by 60: "0:03" at "250" prices 3 × 250 / 60
            ' = 12.5, which CInt rounds to 12; the tens part is 10, so it rounds up to 100.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                md = CInt(Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100))
            Else
                md = CInt(Int(md / 100) * 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Folder and file name match the other handlers exactly, so all seven add into the
            ' same day total.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            hour2(38) = 0
            minute2(38) = 0
            second2(38) = 0
            Label219.Text = "0"
            '-----------------------
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox41 bills Label233 and clears timer slot 39.
    ''' </summary>
    Private Sub CheckBox41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox41.CheckedChanged
        If CheckBox41.Checked = False Then
            '-----------------------
            md = CInt((Val(Label233.Text.Split(":")(0)) * 60 + Val((Label233.Text & ":").Split(":")(1))) * (setting(1) / 60))
            ' Charges under 10 have a tens part of 0 and fall to the else branch, so a raw 7
            ' becomes 0 and nothing is added to the total.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                md = CInt(Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100))
            Else
                md = CInt(Int(md / 100) * 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            ' If the file text is not a whole number, this conversion throws before anything is
            ' written, so the total stays unchanged and the timer slot is not reset, although the
            ' notice has already been shown.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Slot 39 is zeroed for this checkbox.
            hour2(39) = 0
            minute2(39) = 0
            second2(39) = 0
            Label233.Text = "0"
            '-----------------------
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox40 bills Label231; its slot, 40, matches the checkbox number.
    ''' </summary>
    Private Sub CheckBox40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox40.CheckedChanged
        If CheckBox40.Checked = False Then
            '----------------------
            md = CInt((Val(Label231.Text.Split(":")(0)) * 60 + Val((Label231.Text & ":").Split(":")(1))) * (setting(1) / 60))
            ' Charges in whole hundreds pass through unchanged: a raw 2500 has tens part 2500 -
            ' 2500 = 0 and stays 2500.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                md = CInt(Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100))
            Else
                md = CInt(Int(md / 100) * 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The day file is chosen from LocalTime at the moment each line runs, so the charge
            ' goes into the file for the day on which the checkbox is cleared.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            hour2(40) = 0
            minute2(40) = 0
            second2(40) = 0
            Label231.Text = "0"
            '-----------------------
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox43 bills Label245 and clears timer slot 41, the highest index used in these
    ''' handlers.
    ''' </summary>
    Private Sub CheckBox43_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox43.CheckedChanged
        If CheckBox43.Checked = False Then
            '-----------------
            md = CInt((Val(Label245.Text.Split(":")(0)) * 60 + Val((Label245.Text & ":").Split(":")(1))) * (setting(1) / 60))
            ' The label's first field is weighted by 60 and the second by 1, so "2:00" at "4500"
            ' prices 120 × 75 = 9000, a whole hundred that needs no rounding.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                md = CInt(Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100))
            Else
                md = CInt(Int(md / 100) * 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            ' The new total written here is the text Label397 shows at the end of this handler.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            hour2(41) = 0
            minute2(41) = 0
            second2(41) = 0
            Label245.Text = "0"
            '------------------
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\" + "Game Club" + "\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub

End Class
