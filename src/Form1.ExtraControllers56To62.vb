' When a station's extra-controller checkbox is cleared, its handler turns the elapsed
' "hours:minutes" text in the paired label into a charge at the per-hour rate in setting(1). The
' charge is rounded to hundreds, shown in a modal message, and then added to today's cash total,
' which is kept as plain integer text in a per-day file under My Documents\Game Club. Next the
' handler zeroes that station's slot in the shared hour2/minute2/second2 arrays, which are indices
' 56 to 62 across the seven handlers, and puts "0" in the label. Last, it copies the new total
' from the file into Label397. The fields md and emrooz5 are scratch values shared by every
' handler, and setting must be filled before any of these checkboxes is cleared.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckBox64 settles the time shown in Label355 and clears timer index 62.
    ''' </summary>
    Friend WithEvents CheckBox64 As System.Windows.Forms.CheckBox
    Friend WithEvents Label355 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox65 settles the time shown in Label399 and clears timer index 61.
    ''' </summary>
    Friend WithEvents CheckBox65 As System.Windows.Forms.CheckBox
    Friend WithEvents Label399 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox62 settles the time shown in Label345 and clears timer index 60.
    ''' </summary>
    Friend WithEvents CheckBox62 As System.Windows.Forms.CheckBox
    Friend WithEvents Label345 As System.Windows.Forms.Label
    ''' <summary>
    ''' CheckBox63 settles the time shown in Label353 and clears timer index 59.
    ''' </summary>
    Friend WithEvents CheckBox63 As System.Windows.Forms.CheckBox


    ''' <summary>
    ''' Works only on the transition to unchecked; checking the box does nothing here. The handler
    ''' also fires when code sets Checked to False, and it charges again each time that happens.
    ''' </summary>
    Private Sub CheckBox58_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox58.CheckedChanged
        If Not CheckBox58.Checked Then
            ' Minutes are the first field times 60 plus the second field, then multiplied by the
            ' per-minute rate. For example, "1:30" with setting(1) "5000" gives 90 × 83.33 = 7500.
            ' Only the first two colon-separated fields are read, so a seconds field is ignored,
            ' and Val turns a non-numeric field into 0.
            md = ((Val((Label325.Text.Split(":"))(0)) * 60) + Val((Label325.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' Here 10*Int(md/10) is md cut to tens and 100*Int(md/100) is md cut to hundreds, so
            ' their difference is the tens digit times ten. For example, 2083 gives 2080 − 2000 =
            ' 80, so it takes the round-up branch.
            If ((10 * Int(md / 10)) - (100 * Int(md / 100))) >= 1 Then
                ' Equals the hundreds part plus 100, so any nonzero tens digit rounds up. For
                ' example, 2083 becomes 2080 + 100 − 80 = 2100, and 83 becomes 100.
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                ' The tens digit is zero, so the units are simply dropped: 7500 stays 7500, 1209
                ' becomes 1200, and 0 stays 0, which still gets reported and written.
                md = 100 * Int(md / 100)
            End If
            ' The message box is modal, so the day file is not touched until the operator
            ' dismisses it.
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The path comes from the local date, with month and day written without leading
            ' zeros. A new file name, and so a fresh total, starts each calendar day.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                ' Seeds a missing day file with "0", so the read below has a number to add to on
                ' the day's first charge.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            ' Reads the whole file content and converts it to Integer.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            ' Overwrites the file instead of appending. For example, "12000" in the file plus a
            ' 2100 charge becomes "14100".
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Clears station 56's timer parts so the next session counts from zero.
            hour2(56) = 0
            minute2(56) = 0
            second2(56) = 0
            ' Must stay after the charge line, because that line reads this label's text.
            Label325.Text = "0"
            ' Re-reads the file that was just written, so Label397 shows the same total that is
            ' stored on disk.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same settle flow as the CheckBox58 handler, for Label343 and timer index 57.
    ''' </summary>
    Private Sub CheckBox61_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox61.CheckedChanged
        If Not CheckBox61.Checked Then
            ' For example, "0:45" at rate "6000" gives 45 × 100 = 4500, whose tens digit is zero.
            md = ((Val((Label343.Text.Split(":"))(0)) * 60) + Val((Label343.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If ((10 * Int(md / 10)) - (100 * Int(md / 100))) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                ' A tens digit of zero leaves 4500 unchanged.
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The day file is recomputed from the clock on every call, so this handler writes to
            ' whichever day file matches the current date.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            ' The charge is added after rounding, so the file total always grows in whole hundreds
            ' from these handlers.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Index 57 belongs to this checkbox; the other handlers clear neighbouring slots.
            hour2(57) = 0
            minute2(57) = 0
            second2(57) = 0
            Label343.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Settles Label335 into the day total and clears timer index 58.
    ''' </summary>
    Private Sub CheckBox60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox60.CheckedChanged
        If Not CheckBox60.Checked Then
            ' For example, "2:05" at rate "3000" gives 125 × 50 = 6250.
            md = ((Val((Label335.Text.Split(":"))(0)) * 60) + Val((Label335.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' For 6250 the tens test is 6250 − 6200 = 50, so the amount rounds up.
            If ((10 * Int(md / 10)) - (100 * Int(md / 100))) >= 1 Then
                ' 6250 + 100 − 50 gives 6300.
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            ' The total is read after the seed step, so this conversion sees at least "0".
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Clears station 58's timer parts.
            hour2(58) = 0
            minute2(58) = 0
            second2(58) = 0
            Label335.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Settles Label353 into the day total and clears timer index 59.
    ''' </summary>
    Private Sub CheckBox63_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox63.CheckedChanged
        If Not CheckBox63.Checked Then
            ' For example, "0:07" at rate "5000" gives 583.33, which is stored as 583.
            md = ((Val((Label353.Text.Split(":"))(0)) * 60) + Val((Label353.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' For 583 the tens test is 580 − 500 = 80, which sends it to the round-up branch.
            If ((10 * Int(md / 10)) - (100 * Int(md / 100))) >= 1 Then
                ' 580 + 100 − 80 gives 600.
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            ' Writes the new total in full; the previous text is replaced.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Clears station 59's timer parts.
            hour2(59) = 0
            minute2(59) = 0
            second2(59) = 0
            Label353.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Settles Label345 into the day total and clears timer index 60.
    ''' </summary>
    Private Sub CheckBox62_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox62.CheckedChanged
        If Not CheckBox62.Checked Then
            ' For example, "0:05" at rate "1200" gives 5 × 20 = 100.
            md = ((Val((Label345.Text.Split(":"))(0)) * 60) + Val((Label345.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' For 100 the tens test is 100 − 100 = 0, so no round-up.
            If ((10 * Int(md / 10)) - (100 * Int(md / 100))) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                ' 100 stays 100.
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Clears station 60's timer parts.
            hour2(60) = 0
            minute2(60) = 0
            second2(60) = 0
            Label345.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Settles Label399 into the day total and clears timer index 61.
    ''' </summary>
    Private Sub CheckBox65_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox65.CheckedChanged
        If Not CheckBox65.Checked Then
            ' For example, "0:03" at rate "1000" gives 3 × 16.67 = 50.
            md = ((Val((Label399.Text.Split(":"))(0)) * 60) + Val((Label399.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' For 50 the tens test is 50 − 0 = 50, so even a charge under one hundred is raised.
            If ((10 * Int(md / 10)) - (100 * Int(md / 100))) >= 1 Then
                ' 50 + 100 − 50 gives 100.
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Clears station 61's timer parts.
            hour2(61) = 0
            minute2(61) = 0
            second2(61) = 0
            ' Reset only after the charge for this label has been computed and saved.
            Label399.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Settles Label355 into the day total and clears timer index 62, the highest index these
    ''' handlers touch.
    ''' </summary>
    Private Sub CheckBox64_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox64.CheckedChanged
        If Not CheckBox64.Checked Then
            ' For example, "0:00" gives 0 at any rate, so the charge is 0 and the file total is
            ' rewritten unchanged.
            md = ((Val((Label355.Text.Split(":"))(0)) * 60) + Val((Label355.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' For 1205 the tens test is 1200 − 1200 = 0, so the lone units digit is dropped
            ' instead of rounded up.
            If ((10 * Int(md / 10)) - (100 * Int(md / 100))) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                ' 1205 becomes 1200.
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            ' Stores the old total plus this handler's charge back into the same day file.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Clears station 62's timer parts.
            hour2(62) = 0
            minute2(62) = 0
            second2(62) = 0
            Label355.Text = "0"
            ' Shows the total just written in Label397, the same label every other handler
            ' refreshes.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If

        End If
    End Sub
End Class
