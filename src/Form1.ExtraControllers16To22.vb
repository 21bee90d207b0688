' Charges for an extra controller when its checkbox is cleared. Each of the seven CheckedChanged
' handlers reads its paired label's elapsed time as "hours:minutes", prices it with the hourly
' rate in setting(1), rounds the charge and reports it in a modal message box. The charge is then
' added to a per-day text file under the user's Documents folder, which holds one running integer
' total that is read, added to and rewritten in place. Last, the handler zeroes that station's
' slot in hour2, minute2 and second2, sets its label to "0", and shows the file's new total in
' Label397. The handlers share md and emrooz5 as scratch values and differ only in the checkbox,
' label and array index they use.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Tim button"

    ''' <summary>
    ''' Station at index 16: clearing CheckBox16 bills the time shown in Label111. CheckedChanged
    ''' also fires when the box is checked and when code sets Checked, but only the cleared state
    ''' does any work.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked = False Then
            ' Label111 holds "h:m"; a text with no colon, such as "0", reads as zero minutes,
            ' and a third field is ignored. The total minutes times the per-minute rate gives
            ' the charge. For example, "0:47" at rate 5000 gives 47 * 83.33 = 3916.67, which is
            ' stored as 3917.
            md = (((Val(Label111.Text.Split(":")(0)) * 60) + (Val((Label111.Text & ":").Split(":")(1)))) * (setting(1) / 60))
            ' The left side isolates the tens part: 10 * Int(3917 / 10) - 100 * Int(3917 / 100) =
            ' 3910 - 3900 = 10. Any nonzero tens digit takes the round-up branch.
            If ((10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1) Then
                ' This works out to the hundreds floor plus 100: 3910 + 100 - 10 = 4000.
                md = ((10 * (Int(md / 10))) + 100) - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                ' The tens digit is zero here, so only the units are dropped. For example, 3905
                ' becomes 3900, and any charge under 10 becomes 0.
                md = (100 * Int(md / 100))
            End If
            ' The box is modal and blocks until the operator clicks OK, so the file is updated
            ' only afterwards. The text states the charge in toman and says it was added to the
            ' cash box.
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)


            ' The file name is built from the local year, month and day without zero padding, so
            ' month 3 appears as "3". A missing file is first seeded with "0" so that the read
            ' below finds a number.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            ' The total is updated in three steps: read, add, then overwrite. Because append is
            ' False, the write replaces the whole file with the new total as plain text.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Zeroes this station's timer parts so its next session starts from nothing.
            hour2(16) = 0
            minute2(16) = 0
            second2(16) = 0

            ' Setting the label to "0" clears this station's elapsed-time display.
            Label111.Text = "0"

            ' The file was just written, so this normally finds it and shows the updated total in
            ' Label397.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Station at index 17: CheckBox19 and Label125 map here, so checkbox numbers do not follow
    ''' array indices. The steps are the same as for CheckBox16.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox19.CheckedChanged
        If CheckBox19.Checked = False Then
            ' For example, "2:00" at rate 6000 gives 120 * 100 = 12000. Its tens part is 0, so the
            ' charge stays 12000.
            md = (((Val(Label125.Text.Split(":")(0)) * 60) + (Val((Label125.Text & ":").Split(":")(1)))) * (setting(1) / 60))
            If ((10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1) Then
                md = ((10 * (Int(md / 10))) + 100) - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = (100 * Int(md / 100))
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' All seven handlers use the same per-day file, so every controller charge adds into
            ' one daily total.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Index 17 belongs to CheckBox19, not to CheckBox17.
            hour2(17) = 0
            minute2(17) = 0
            second2(17) = 0

            Label125.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Station at index 18: CheckBox18 with Label123. Like CheckBox16, its number equals its index.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox18.CheckedChanged
        If CheckBox18.Checked = False Then
            ' For example, "1:05" at rate 3000 gives 65 * 50 = 3250. The tens part is 3250 - 3200
            ' = 50, so the charge becomes 3250 + 100 - 50 = 3300.
            md = (((Val(Label123.Text.Split(":")(0)) * 60) + (Val((Label123.Text & ":").Split(":")(1)))) * (setting(1) / 60))
            If ((10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1) Then
                md = ((10 * (Int(md / 10))) + 100) - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = (100 * Int(md / 100))
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' The reset comes after the total is saved, so if a file step throws, this station's
            ' timer keeps its values.
            hour2(18) = 0
            minute2(18) = 0
            second2(18) = 0

            Label123.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Station at index 19: CheckBox21 with Label137.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        If CheckBox21.Checked = False Then
            ' For example, one minute at rate 3000 costs 50. Its tens part is 50 - 0 = 50, so it
            ' is billed as 50 + 100 - 50 = 100.
            md = (((Val(Label137.Text.Split(":")(0)) * 60) + (Val((Label137.Text & ":").Split(":")(1)))) * (setting(1) / 60))
            If ((10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1) Then
                md = ((10 * (Int(md / 10))) + 100) - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = (100 * Int(md / 100))
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            ' The sum is converted back to text before writing, so the file always holds a bare
            ' integer for the next read.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            hour2(19) = 0
            minute2(19) = 0
            second2(19) = 0

            Label137.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Station at index 20: CheckBox20 with Label135.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox20.CheckedChanged
        If CheckBox20.Checked = False Then
            ' An elapsed time of "0:00" gives 0 and takes the else branch, yet the message, the
            ' file write and the reset still run.
            md = (((Val(Label135.Text.Split(":")(0)) * 60) + (Val((Label135.Text & ":").Split(":")(1)))) * (setting(1) / 60))
            If ((10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1) Then
                md = ((10 * (Int(md / 10))) + 100) - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = (100 * Int(md / 100))
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)


            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Index 20 matches CheckBox20, while CheckBox21 above uses 19.
            hour2(20) = 0
            minute2(20) = 0
            second2(20) = 0

            Label135.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Station at index 21: CheckBox23 with Label147.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        If CheckBox23.Checked = False Then
            ' Val reads leading digits and returns 0 for text that does not start with a number,
            ' so a field such as "ab" counts as 0 rather than raising an error.
            md = (((Val(Label147.Text.Split(":")(0)) * 60) + (Val((Label147.Text & ":").Split(":")(1)))) * (setting(1) / 60))
            If ((10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1) Then
                md = ((10 * (Int(md / 10))) + 100) - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = (100 * Int(md / 100))
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Index 21 belongs to CheckBox23.
            hour2(21) = 0
            minute2(21) = 0
            second2(21) = 0

            Label147.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Station at index 22, the highest index used here: CheckBox22 with Label139.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        If CheckBox22.Checked = False Then
            ' For example, "3:15" at rate 5000 gives 195 * 83.33 = 16250. The tens part is 16250 -
            ' 16200 = 50, so the charge becomes 16300.
            md = (((Val(Label139.Text.Split(":")(0)) * 60) + (Val((Label139.Text & ":").Split(":")(1)))) * (setting(1) / 60))
            If ((10 * Int(md / 10)) - (100 * Int(md / 100)) >= 1) Then
                md = ((10 * (Int(md / 10))) + 100) - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = (100 * Int(md / 100))
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            ' The write overwrites the daily file with the previous total plus this charge.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            hour2(22) = 0
            minute2(22) = 0
            second2(22) = 0

            Label139.Text = "0"

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then
                ' Refreshes Label397 from the file, so it shows the total as stored rather than a
                ' value kept in memory.
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If
        End If
    End Sub

#End Region

End Class
