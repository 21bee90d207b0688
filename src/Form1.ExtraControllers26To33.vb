' Bills the extra-controller sessions of seven seats, one CheckedChanged handler per seat, each
' paired with a label that holds that seat's elapsed time. Unticking a box turns the time into a
' charge: the label's two colon-separated fields give a count, which is multiplied by
' setting(1)/60 and rounded to hundreds. The handler then shows the charge in a modal box and adds
' it to a per-day text file under My Documents\Game Club. Next it zeroes that seat's slot in
' hour2, minute2 and second2, clears the label, and copies the file's new total into Label397. All
' seven handlers share the fields md and emrooz5 and each overwrites them, so neither keeps a
' value from one handler to the next.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox30 As System.Windows.Forms.CheckBox
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents CheckBox31 As System.Windows.Forms.CheckBox
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents CheckBox28 As System.Windows.Forms.CheckBox
    Friend WithEvents Label171 As System.Windows.Forms.Label

    ''' <summary>
    ''' Bills the seat shown in Label159 and resets timer slot 26.
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        ' Ticking the box does nothing here, and any change to Unchecked bills the seat, including
        ' a change made from code.
        If CheckBox26.Checked = False Then
            ' Val reads the leading number of each field and gives 0 for text it cannot parse. A
            ' colon is appended before the second field is taken, so text without one reads that
            ' field as 0. For example, "0:50" with a rate of "1000" gives 50
            ' × 16.67 ≈ 833.3, which is stored as 833.
            md = (Val(Label159.Text.Split(":")(0)) * 60 + Val((Label159.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' The left side is the tens digit times 10: 10·Int(md/10) removes the units and
            ' 100·Int(md/100) removes the tens as well. For 833 that is 830 − 800 = 30.
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                ' If the tens digit is not zero, the charge rounds up to the next hundred. For
                ' 833: 830 + 100 − 30 = 900.
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                ' If the tens digit is zero, only the units are dropped. For 1207: 10·120 − 100·12
                ' = 0, so the charge becomes 1200.
                md = 100 * Int(md / 100)
            End If
            ' The message box is modal, so the file update, timer reset and date lookup all happen
            ' only after the operator dismisses it.
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The file name is year-month-day from the local clock, without zero padding, followed
            ' by "-naghd.cb". Seeding a missing file with "0" lets the read below convert to
            ' Integer on the first charge of the day.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", "0", False)
            End If
            ' The file text is implicitly converted to Integer, so it must hold a whole number.
            ' Anything else throws InvalidCastException before the charge is written.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            ' Writing with append False replaces the file with the new total, so the file always
            ' holds a single number. Integer addition is overflow-checked by default in VB and
            ' throws OverflowException past Int32.MaxValue.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' The seat's counters are cleared only after the charge has been written, so a failed
            ' file step leaves them as they were.
            hour2(26) = 0
            minute2(26) = 0
            second2(26) = 0
            ' "0" contains no colon, so unticking the box again before the timer rewrites this
            ' label bills nothing.
            Label159.Text = "0"
            ' The file was just written, so this check normally passes, and the label then shows
            ' the total that now sits on disk.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bills the seat shown in Label171, in the same steps as the CheckBox26 handler, and resets
    ''' timer slot 28.
    ''' </summary>
    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        If CheckBox28.Checked = False Then
            ' Example: "2:05" with a rate of "1500" gives 125 × 25 = 3125. The tens digit is 2, so
            ' the rounding below gives 3120 + 100 − 20 = 3200.
            md = (Val(Label171.Text.Split(":")(0)) * 60 + Val((Label171.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Slot 28 here matches the checkbox number, but that does not hold for the handlers
            ' that follow.
            hour2(28) = 0
            minute2(28) = 0
            second2(28) = 0
            Label171.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bills the seat shown in Label185 and resets timer slot 29, not slot 31.
    ''' </summary>
    Private Sub CheckBox31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        If CheckBox31.Checked = False Then
            ' A label such as "1:30" with a rate of "2000" gives 90 × 33.33 = 3000. That has a
            ' zero tens digit, so the charge stays at 3000.
            md = (Val(Label185.Text.Split(":")(0)) * 60 + Val((Label185.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' CheckBox31 maps to slot 29, so changing this index moves the reset to another seat's
            ' counters.
            hour2(29) = 0
            minute2(29) = 0
            second2(29) = 0
            Label185.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bills the seat shown in Label183 and resets timer slot 30.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If CheckBox30.Checked = False Then
            ' Empty fields read as 0 through Val, so ":" gives a charge of 0, which the rounding
            ' keeps at 0 and which still gets added to the file.
            md = (Val(Label183.Text.Split(":")(0)) * 60 + Val((Label183.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            ' The read-then-write pair is not atomic, so the total is correct only while a single
            ' handler runs at a time, as happens on the UI thread.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", (emrooz5 + md).ToString, False)
            hour2(30) = 0
            minute2(30) = 0
            second2(30) = 0
            Label183.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bills the seat shown in Label197 and resets timer slot 31, not slot 33.
    ''' </summary>
    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        If CheckBox33.Checked = False Then
            ' A charge below 10, for example 7, has a tens term of 0 and becomes 100·Int(0.07) =
            ' 0.
            md = (Val(Label197.Text.Split(":")(0)) * 60 + Val((Label197.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' CheckBox33 maps to slot 31.
            hour2(31) = 0
            minute2(31) = 0
            second2(31) = 0
            Label197.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bills the seat shown in Label195 and resets timer slot 32.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If CheckBox32.Checked = False Then
            ' An exact multiple of 100, for example 2400, has no tens or units, so it passes
            ' through unchanged.
            md = (Val(Label195.Text.Split(":")(0)) * 60 + Val((Label195.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            ' The total written back is the Integer sum, so the file holds no thousands separators
            ' or decimals.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", (emrooz5 + md).ToString, False)
            hour2(32) = 0
            minute2(32) = 0
            second2(32) = 0
            Label195.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Bills the seat shown in Label207 and resets timer slot 33, the highest index any handler
    ''' here uses.
    ''' </summary>
    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        If CheckBox35.Checked = False Then
            ' A charge such as 95 rounds up to 100: 90 − 0 = 90, and 90 + 100 − 90 = 100.
            md = (Val(Label207.Text.Split(":")(0)) * 60 + Val((Label207.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' CheckBox35 maps to slot 33.
            hour2(33) = 0
            minute2(33) = 0
            second2(33) = 0
            Label207.Text = "0"
            ' This refresh is the only place Label397 changes here, so a failed write above leaves
            ' it showing the earlier total.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString() + "-" + My.Computer.Clock.LocalTime.Month.ToString() + "-" + My.Computer.Clock.LocalTime.Day.ToString() + "-naghd.cb")
            End If
        End If
    End Sub
End Class
