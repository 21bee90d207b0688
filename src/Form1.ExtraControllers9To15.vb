' Bills extra-controller time for seven stations, each through its own CheckedChanged handler that
' acts only when its box is cleared. Each handler turns the station's elapsed time into a charge
' using setting(1) and rounds it to hundreds. It shows the charge in a modal message, then adds it
' to a per-day text file under My Documents\Game Club that holds one running integer. After
' saving, it zeroes that station's slot in the shared hour2, minute2 and second2 arrays, resets
' the label to "0" and copies the file's new total into Label397. The seven handlers repeat the
' same steps with a different label and array index, and they share md and emrooz5 as scratch
' fields.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub CheckBox11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox11.CheckedChanged
        ' CheckedChanged also fires when the box is ticked. This test makes ticking do nothing, so
        ' billing happens only at the moment the box is cleared.
        If CheckBox11.Checked = False Then
            ' Label text "a:b" gives a*60+b, and dividing the hourly rate by 60 gives a per-minute
            ' price. Example: "1:30" with setting(1) = "12000" gives 90 * 200 = 18000. Text
            ' without a colon reads its field (1) as 0. Val reads leading digits, so
            ' "01" counts as 1.
            md = (Val(Label87.Text.Split(":")(0)) * 60 + Val((Label87.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' This isolates the tens digit times ten. 10*Int(md/10) drops the units,
            ' 100*Int(md/100) drops units and tens, and the difference is what lies between. For
            ' md = 1234 that is 1230 - 1200 = 30.
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                ' With a nonzero tens digit, adding 100 and removing the tens lands on the next
                ' hundred. For md = 1234 that is 1230 + 100 - 30 = 1300; the units digit was
                ' already dropped by the first term.
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                ' With a zero tens digit, md is cut down to its hundreds, so 1205 becomes 1200 and
                ' an exact 1200 stays 1200. Only a nonzero tens digit moves the charge up.
                md = 100 * Int(md / 100)
            End If
            ' The message box is modal, so the total file is updated only after the cashier
            ' dismisses it.
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Today's file name joins the local year, month and day with plain integer ToString,
            ' so month and day have no leading zeros. A missing file is created holding "0", so
            ' the read that follows always finds a number.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            ' The read and the overwrite below form one read-modify-write of the running total.
            ' Every later handler, for any station, reads the value this one writes.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            ' Append is False, so the file is replaced by the new sum rather than extended.
            ' Example: a file holding "45000" plus md = 1300 becomes "46300".
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' The station's time is cleared only after its charge has been saved to the file.
            hour2(9) = 0
            minute2(9) = 0
            second2(9) = 0
            ' Text "0" has no colon, so clearing the box again before the timer rewrites this
            ' label bills nothing.
            Label87.Text = "0"
            ' The file was written just above, so this normally shows the total including md.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same steps as the CheckBox11 handler, for the station shown in Label79 at timer index 10.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked = False Then
            ' Example: "0:45" with setting(1) = "10000" gives 45 * 166.67, which rounds to md =
            ' 7500.
            md = (Val(Label79.Text.Split(":")(0)) * 60 + Val((Label79.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' For 7500 the tens part is 7500 - 7500 = 0, so the else branch keeps 7500. For 7560
            ' it is 60, which gives 7560 + 100 - 60 = 7600.
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Index 10 belongs to Label79, not to CheckBox10's own number.
            hour2(10) = 0
            minute2(10) = 0
            second2(10) = 0
            Label79.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same steps for CheckBox13, reading Label91 and resetting index 11.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked = False Then
            ' Example: "2:05" with setting(1) = "9000" gives 125 * 150 = 18750. The tens part is
            ' 18750 - 18700 = 50, so the charge becomes 18800.
            md = (Val(Label91.Text.Split(":")(0)) * 60 + Val((Label91.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Index 11 pairs with CheckBox13 and Label91; the numbering is not sequential.
            hour2(11) = 0
            minute2(11) = 0
            second2(11) = 0
            Label91.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same steps for CheckBox12, reading Label89 and resetting index 12.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked = False Then
            md = (Val(Label89.Text.Split(":")(0)) * 60 + Val((Label89.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)


            ' Index 12 pairs with CheckBox12 and Label89.
            hour2(12) = 0
            minute2(12) = 0
            second2(12) = 0
            Label89.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same steps for CheckBox15, reading Label101 and resetting index 13.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked = False Then
            md = (Val(Label101.Text.Split(":")(0)) * 60 + Val((Label101.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Index 13 pairs with CheckBox15 and Label101. Here the timer reset directly follows
            ' the file write.
            hour2(13) = 0
            minute2(13) = 0
            second2(13) = 0
            Label101.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same steps for CheckBox14, reading Label99 and resetting index 14.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked = False Then
            md = (Val(Label99.Text.Split(":")(0)) * 60 + Val((Label99.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Index 14 pairs with CheckBox14 and Label99.
            hour2(14) = 0
            minute2(14) = 0
            second2(14) = 0
            Label99.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Same steps for CheckBox17, reading Label113 and resetting index 15, the highest index
    ''' written in this class.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked = False Then
            ' Example: "0:1" with setting(1) = "1000" gives about 16.67, stored as md = 17. The
            ' tens part is 10 - 0 = 10, so even one minute is charged 100.
            md = (Val(Label113.Text.Split(":")(0)) * 60 + Val((Label113.Text & ":").Split(":")(1))) * (setting(1) / 60)
            If (10 * Int(md / 10) - 100 * Int(md / 100)) >= 1 Then
                md = 10 * Int(md / 10) + 100 - (10 * Int(md / 10) - 100 * Int(md / 100))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Index 15 is the highest index written here, which is why every timer array needs at
            ' least 16 elements.
            hour2(15) = 0
            minute2(15) = 0
            second2(15) = 0
            Label113.Text = "0"
            ' Shows the updated day's total, just as the other six handlers do, so Label397
            ' reflects whichever station was billed last.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub
End Class
