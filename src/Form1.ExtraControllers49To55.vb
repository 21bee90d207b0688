' Charges for extra controller time at seven stations, and each station has a checkbox whose
' CheckedChanged handler does the work when the box is cleared. A handler reads the elapsed time
' shown in its paired label and turns it into tomans at the rate in setting(1). It then rounds the
' amount to hundreds and shows a modal message to the operator. After that it adds the cost to a
' per-day cash file under My Documents and zeroes that station's slot in the shared hour2, minute2
' and second2 arrays. Finally it sets the label to "0" and copies the file's total into Label397;
' the seven handlers differ only in checkbox, label and array index, and all reuse md and emrooz5.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only when the box goes from checked to cleared; checking it does nothing here. Charges
    ''' the time in Label279 and resets array index 49.
    ''' </summary>
    Private Sub CheckBox50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox50.CheckedChanged
        If CheckBox50.Checked = False Then
            ' The label text is split on ':'. The first field counts as 60 of the second, and that
            ' total is scaled by setting(1)/60. For "1:30" at a rate of 2000, 90 * 2000 / 60 =
            ' 3000. A colon is appended before taking the second field, so text with no colon
            ' reads that field as 0.
            md = ((Val(Label279.Text.Split(":")(0)) * 60) + Val((Label279.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' The left side isolates the tens part of md: for 417 it is 410 - 400 = 10. A nonzero
            ' result means the tens digit is not zero.
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                ' This works out to 100 * Int(md / 100) + 100, the next hundred up: 417 gives 410
                ' + 100 - 10 = 500.
                md = (10 * Int(md / 10)) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                ' Reached when the tens digit is zero, so the units are dropped instead of rounded
                ' up: 1205 becomes 1200, while 3000 stays 3000.
                md = 100 * Int(md / 100)
            End If
            ' MessageBox.Show is modal, so the cash file is not touched until the operator closes
            ' this message.
            MessageBox.Show("هزینه دسته اضافه به مقدار " & "  " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The file name is the local year, month and day joined by hyphens, with no zero
            ' padding. A new day's file starts as "0" so the read below has a number to convert.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            ' Read, add, write back: the old total plus md replaces the whole file content,
            ' because append is False.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Slot 49 belongs to this station. All three parts are zeroed together so the count
            ' restarts from nothing.
            hour2(49) = 0
            minute2(49) = 0
            second2(49) = 0
            ' From here on the label holds "0", which has no colon.
            Label279.Text = "0"
            ' The file was written just above, so this test passes in a normal run. Label397 shows
            ' the stored text, not md.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the CheckBox50 handler, using Label295 and array index 50.
    ''' </summary>
    Private Sub CheckBox53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox53.CheckedChanged
        If CheckBox53.Checked = False Then
            ' For "0:25" at a rate of 1000: 25 * 1000 / 60 = 416.67, which is stored in md as 417.
            md = ((Val(Label295.Text.Split(":")(0)) * 60) + Val((Label295.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            ' The amount shown is the rounded md, the same value that is added to the file below.
            MessageBox.Show("هزینه دسته اضافه به مقدار " & "  " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            ' emrooz5 keeps this total after the handler returns, until another handler overwrites
            ' it.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Index 50 follows the handler pairing, not the checkbox number.
            hour2(50) = 0
            minute2(50) = 0
            second2(50) = 0
            Label295.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox55 charges the time in Label305 and clears index 51.
    ''' </summary>
    Private Sub CheckBox55_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox55.CheckedChanged
        If CheckBox55.Checked = False Then
            ' For "0:59" at a rate of 3000: 59 * 3000 / 60 = 2950.
            md = ((Val(Label305.Text.Split(":")(0)) * 60) + Val((Label305.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' For 2950 the tens part is 2950 - 2900 = 50, so the round-up branch runs.
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                ' 2950 + 100 - 50 = 3000.
                md = (10 * Int(md / 10)) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار " & "  " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Index 51 belongs to CheckBox55.
            hour2(51) = 0
            minute2(51) = 0
            second2(51) = 0
            Label305.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox54 charges the time in Label303 and clears index 52.
    ''' </summary>
    Private Sub CheckBox54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox54.CheckedChanged
        If CheckBox54.Checked = False Then
            ' A reading of "0:00" gives md = 0. The tens part is then 0, the else branch keeps 0,
            ' and the file total is rewritten unchanged.
            md = ((Val(Label303.Text.Split(":")(0)) * 60) + Val((Label303.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار " & "  " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Because of this seeding, the first charge of a day becomes the entire file content.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Index 52 belongs to CheckBox54.
            hour2(52) = 0
            minute2(52) = 0
            second2(52) = 0
            Label303.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox57 charges the time in Label323 and clears index 53.
    ''' </summary>
    Private Sub CheckBox57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox57.CheckedChanged
        If CheckBox57.Checked = False Then
            ' Val reads only the leading numeric part of each field, so "2h" yields 2 and text
            ' with no leading digits yields 0.
            md = ((Val(Label323.Text.Split(":")(0)) * 60) + Val((Label323.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار " & "  " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            ' The sum is written as plain digit text through ToString, the format the next read
            ' expects.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Index 53 belongs to CheckBox57.
            hour2(53) = 0
            minute2(53) = 0
            second2(53) = 0
            Label323.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox56 charges the time in Label313 and clears index 54.
    ''' </summary>
    Private Sub CheckBox56_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox56.CheckedChanged
        If CheckBox56.Checked = False Then
            ' setting(1) / 60 is floating-point division, so rates not divisible by 60 still scale
            ' before md rounds. One minute at 1000 gives 16.67, which is stored as 17.
            md = ((Val(Label313.Text.Split(":")(0)) * 60) + Val((Label313.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' For 17 the tens part is 10 - 0 = 10, so one minute is charged 100.
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                ' An amount under 10, such as 8, lands here and becomes 0, so very short use adds
                ' nothing to the cash total.
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار " & "  " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Index 54 belongs to CheckBox56.
            hour2(54) = 0
            minute2(54) = 0
            second2(54) = 0
            Label313.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' CheckBox59 charges the time in Label333 and clears index 55.
    ''' </summary>
    Private Sub CheckBox59_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox59.CheckedChanged
        If CheckBox59.Checked = False Then
            md = ((Val(Label333.Text.Split(":")(0)) * 60) + Val((Label333.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            ' The message is shown before the cash file is written, so a failure in the file steps
            ' below comes after the operator has already been told the amount was added.
            MessageBox.Show("هزینه دسته اضافه به مقدار " & "  " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Index 55 is the highest slot cleared in this class.
            hour2(55) = 0
            minute2(55) = 0
            second2(55) = 0
            Label333.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                ' Label397 receives the file's full text, so it shows whatever digits were last
                ' written, including charges made by any of the seven handlers.
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub
End Class
