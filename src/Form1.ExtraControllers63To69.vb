' Turns a finished extra-controller session into a fee, books it into the day's cash file and
' shows the new total. Each of seven check boxes has a handler that fires on any change but acts
' only when the box is cleared. It reads the elapsed time from its paired label, prices it with
' the rate in setting(1), rounds it to hundreds and reports it in a message box. It then adds the
' fee to the whole number kept in a per-day file under My Documents\Game Club, zeroes its own slot
' in hour2, minute2 and second2, sets its label to "0" and reloads Label397 from the file. The
' fields md and emrooz5 are shared scratch values that every stop overwrites.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CheckBox73 As System.Windows.Forms.CheckBox
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents CheckBox70 As System.Windows.Forms.CheckBox
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents CheckBox71 As System.Windows.Forms.CheckBox
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents CheckBox68 As System.Windows.Forms.CheckBox
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents CheckBox69 As System.Windows.Forms.CheckBox
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents CheckBox66 As System.Windows.Forms.CheckBox
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents CheckBox67 As System.Windows.Forms.CheckBox
    Friend WithEvents Label401 As System.Windows.Forms.Label

    ''' <summary>
    ''' Clearing CheckBox67 bills the time shown in Label401 and resets slot 63. Checking the box
    ''' runs nothing here, and setting Checked to False from code triggers the same billing as a
    ''' click.
    ''' </summary>
    Private Sub CheckBox67_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox67.CheckedChanged
        If CheckBox67.Checked = False Then
            ' The label holds two colon-separated fields, and a missing second field counts as
            ' zero. The first field times 60 plus the
            ' second gives minutes, priced at setting(1)/60 per minute. For example, "1:30" at a
            ' rate of 6000 gives 90 × 100 = 9000, and "0:25" at 5000 gives 2083.33, which is
            ' stored as 2083.
            md = (Val(Label401.Text.Split(":")(0)) * 60 + Val((Label401.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' The left side isolates the tens digit times ten. For 2083 it is 10 × 208 − 100 × 20
            ' = 80. Any nonzero tens digit sends the fee up to the next hundred.
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                ' This equals 100 × Int(md / 100) + 100, reached through the tens part. For 2083
                ' it is 2080 + 100 − 80 = 2100.
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                ' When the tens digit is zero, the fee is cut down to the hundred. So 9000 stays
                ' 9000 and 1205 becomes 1200, because the units digit alone never raises it.
                md = 100 * Int(md / 100)
            End If
            ' The message reports the fee in toman. It is shown before the cash file is touched,
            ' so the booking waits until the operator closes the dialog.
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The day's file is named from the local year, month and day, without zero padding.
            ' Seeding it with "0" when it is missing means the read that follows always finds a
            ' number.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            ' This is a read-modify-write of the running total. The text is converted to Integer,
            ' so the file must hold a plain whole number.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            ' The file is overwritten, not appended to, with the old total plus this fee. For
            ' example, 15000 + 2100 gives 21000.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Zeroing slot 63 in all three arrays resets this station's counted time. The index
            ' must match the label the fee was read from.
            hour2(63) = 0
            minute2(63) = 0
            second2(63) = 0
            ' The label is blanked after the fee is booked, so the same time is not read again by
            ' a later stop.
            Label401.Text = "0"
            ' Label397 is refreshed from the file just written, so the display always shows the
            ' stored total rather than a sum kept in memory.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
        End If
    End Sub
    ''' <summary>
    ''' Clearing CheckBox66 bills Label400 and resets slot 64, following the same steps as the
    ''' CheckBox67 handler.
    ''' </summary>
    Private Sub CheckBox66_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox66.CheckedChanged
        If CheckBox66.Checked = False Then
            ' For example, "2:15" at a rate of 4000 gives 135 minutes × 4000/60 = 9000.
            md = (Val(Label400.Text.Split(":")(0)) * 60 + Val((Label400.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Slot 64 belongs to this station. Copying another handler's index here would reset
            ' the wrong timer while billing this one.
            hour2(64) = 0
            minute2(64) = 0
            second2(64) = 0
            Label400.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
        End If
    End Sub
    ''' <summary>
    ''' Clearing CheckBox69 bills the time in Label403 into the day's file and resets slot 65.
    ''' </summary>
    Private Sub CheckBox69_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox69.CheckedChanged
        If CheckBox69.Checked = False Then
            md = (Val(Label403.Text.Split(":")(0)) * 60 + Val((Label403.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' For example, 4150 has a tens part of 4150 − 4100 = 50, so it becomes 4150 + 100 − 50
            ' = 4200.
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Slot 65 pairs with Label403 in this handler only.
            hour2(65) = 0
            minute2(65) = 0
            second2(65) = 0
            Label403.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
        End If
    End Sub
    ''' <summary>
    ''' Clearing CheckBox68 bills the time in Label402 and resets slot 66.
    ''' </summary>
    Private Sub CheckBox68_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox68.CheckedChanged
        If CheckBox68.Checked = False Then
            md = (Val(Label402.Text.Split(":")(0)) * 60 + Val((Label402.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                ' A time of "0:00" prices to 0, and 0 stays 0 here. Such a stop adds nothing to
                ' the day's total, but the file is still rewritten and the timer is still reset.
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Slot 66 pairs with Label402.
            hour2(66) = 0
            minute2(66) = 0
            second2(66) = 0
            Label402.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
        End If
    End Sub
    ''' <summary>
    ''' Clearing CheckBox71 bills the time in Label405 and resets slot 67.
    ''' </summary>
    Private Sub CheckBox71_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox71.CheckedChanged
        If CheckBox71.Checked = False Then
            md = (Val(Label405.Text.Split(":")(0)) * 60 + Val((Label405.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            ' emrooz5 is reloaded from the file on every stop, so a total left over from an
            ' earlier handler is never reused.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Slot 67 pairs with Label405.
            hour2(67) = 0
            minute2(67) = 0
            second2(67) = 0
            Label405.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
        End If
    End Sub
    ''' <summary>
    ''' Clearing CheckBox70 bills the time in Label404 and resets slot 68.
    ''' </summary>
    Private Sub CheckBox70_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox70.CheckedChanged
        If CheckBox70.Checked = False Then
            md = (Val(Label404.Text.Split(":")(0)) * 60 + Val((Label404.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                ' Even a small fee rises to a full hundred. For 50, the tens part is 50 − 0 = 50,
                ' so it becomes 50 + 100 − 50 = 100.
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Slot 68 pairs with Label404.
            hour2(68) = 0
            minute2(68) = 0
            second2(68) = 0
            Label404.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
        End If
    End Sub
    ''' <summary>
    ''' Clearing CheckBox73 bills the time in Label407 and resets slot 69, the highest index these
    ''' handlers use.
    ''' </summary>
    Private Sub CheckBox73_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox73.CheckedChanged
        If CheckBox73.Checked = False Then
            md = (Val(Label407.Text.Split(":")(0)) * 60 + Val((Label407.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            ' The new total is the old text plus this fee. Writing it back with append set to
            ' False keeps the file at a single number.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Slot 69 pairs with Label407.
            hour2(69) = 0
            minute2(69) = 0
            second2(69) = 0
            Label407.Text = "0"
            ' Every handler ends by writing into the same Label397, so it shows the total after
            ' the most recent stop.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
        End If
    End Sub

End Class
