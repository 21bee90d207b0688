' Seven checkbox handlers bill an extra controller when its checkbox is cleared. Each one reads an
' elapsed time from its paired label, prices it with the rate in setting(1), rounds the charge to
' hundreds and adds it to a per-day cash file under My Documents\Game Club. All handlers use the
' md and emrooz5 fields as scratch values, so each run overwrites whatever the previous handler
' left there. After the file is rewritten, the handler zeroes that station's slot in the hour2,
' minute2 and second2 arrays, sets its label to "0" and copies the file's new total into Label397.
' Ticking a checkbox does nothing here; only the change to unchecked is handled.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox48 As System.Windows.Forms.CheckBox
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents CheckBox49 As System.Windows.Forms.CheckBox
    Friend WithEvents Label271 As System.Windows.Forms.Label

    Private Sub CheckBox45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox45.CheckedChanged
        ' Billing happens only on the change to unchecked. CheckedChanged also fires when code
        ' sets Checked, so setting it to False in code bills the station as well.
        If CheckBox45.Checked = False Then
            ' The first colon-separated field is multiplied by 60 and the second is added, which
            ' gives minutes when the label reads hours:minutes; any further fields are ignored.
            ' The result times setting(1)/60 is the charge, so "1:30" at a rate of 12000 gives 90
            ' * 200 = 18000. Text without a colon reads its second field as 0, and Val turns
            ' non-numeric fields into 0.
            md = ((Val(Label257.Text.Split(":")(0)) * 60) + Val((Label257.Text & ":").Split(":")(1))) * (setting(1) / 60)

            ' Subtracting 100*Int(md/100) from 10*Int(md/10) isolates the tens digit times ten:
            ' for 18050 it is 18050 - 18000 = 50. A nonzero tens digit sends the charge up to the
            ' next hundred.
            If (10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1 Then
                ' Adding 100 and then removing the tens part lands on the next hundred: 18050 +
                ' 100 - 50 = 18100.
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                ' With a zero tens digit the charge is floored to its hundred, so the units digit
                ' alone never rounds up: 18005 becomes 18000, and an exact 18000 stays as it is.
                md = 100 * Int(md / 100)
            End If

            ' The box is modal, so the cash file is updated only after the operator dismisses it.
            ' The message reports md as the amount added.
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' The cash file is named from the local year, month and day without zero padding, one
            ' file per day. If today's file is absent it is created holding "0", so the read below
            ' has a number to parse. The path is rebuilt from the clock in every statement.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            ' The whole file text is converted implicitly to Integer, so the file must contain
            ' only the total.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            ' Append is False, so the new total replaces the file's contents instead of being
            ' added as another line.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Clears this station's slot 42 so its next session starts from zero.
            hour2(42) = 0
            minute2(42) = 0
            second2(42) = 0
            ' "0" contains no colon, so billing this station again before the timer rewrites the
            ' label charges nothing.
            Label257.Text = "0"

            ' Label397 is refreshed by rereading the file just written, so it shows the stored
            ' total rather than the in-memory sum.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")

        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps as the CheckBox45 handler, but bills from Label255 and clears slot 43.
    ''' </summary>
    Private Sub CheckBox44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox44.CheckedChanged
        If CheckBox44.Checked = False Then
            md = ((Val(Label255.Text.Split(":")(0)) * 60) + Val((Label255.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = 100 * Int(md / 100)
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            ' Reads the same day file as every other handler, so the charges from all seven
            ' stations add up in one number.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 43 belongs to this station; the other handlers leave it untouched.
            hour2(43) = 0
            minute2(43) = 0
            second2(43) = 0
            Label255.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")

        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps as the CheckBox45 handler for Label267 and slot 44.
    ''' </summary>
    Private Sub CheckBox47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox47.CheckedChanged
        If CheckBox47.Checked = False Then
            ' Label267's time is billed at the same setting(1) rate as the other stations here.
            md = ((Val(Label267.Text.Split(":")(0)) * 60) + Val((Label267.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = 100 * Int(md / 100)
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Resets slot 44 only after the charge has been written to the file.
            hour2(44) = 0
            minute2(44) = 0
            second2(44) = 0
            Label267.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")

        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps as the CheckBox45 handler for Label259 and slot 45, even though the
    ''' checkbox and slot numbers are not in matching order.
    ''' </summary>
    Private Sub CheckBox46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox46.CheckedChanged
        If CheckBox46.Checked = False Then
            md = ((Val(Label259.Text.Split(":")(0)) * 60) + Val((Label259.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = 100 * Int(md / 100)
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 45 is cleared here, while slot 44 belongs to CheckBox47.
            hour2(45) = 0
            minute2(45) = 0
            second2(45) = 0
            Label259.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")

        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps as the CheckBox45 handler for Label271 and slot 46.
    ''' </summary>
    Private Sub CheckBox49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox49.CheckedChanged
        If CheckBox49.Checked = False Then
            md = ((Val(Label271.Text.Split(":")(0)) * 60) + Val((Label271.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = 100 * Int(md / 100)
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 46 is reset together with its minute and second parts so that all three arrays
            ' stay aligned for this station.
            hour2(46) = 0
            minute2(46) = 0
            second2(46) = 0
            Label271.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")

        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps as the CheckBox45 handler for Label269 and slot 47.
    ''' </summary>
    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox48.CheckedChanged
        If CheckBox48.Checked = False Then
            md = ((Val(Label269.Text.Split(":")(0)) * 60) + Val((Label269.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = 100 * Int(md / 100)
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 47 pairs with CheckBox48, one past the slot used by CheckBox49.
            hour2(47) = 0
            minute2(47) = 0
            second2(47) = 0
            Label269.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")

        End If
    End Sub

    ''' <summary>
    ''' Runs the same steps as the CheckBox45 handler for Label281 and slot 48, the highest index
    ''' these handlers touch.
    ''' </summary>
    Private Sub CheckBox51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox51.CheckedChanged
        If CheckBox51.Checked = False Then
            md = ((Val(Label281.Text.Split(":")(0)) * 60) + Val((Label281.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = 100 * Int(md / 100)
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Index 48 sets the minimum array length of 49 noted on the timer fields.
            hour2(48) = 0
            minute2(48) = 0
            second2(48) = 0
            Label281.Text = "0"

            ' After the file is rewritten, Label397 shows the total that includes this station's
            ' charge.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")

        End If
    End Sub

End Class
