' Converts the time shown for each of seven extra controllers into a charge and adds it to a
' running cash total for the day, kept as text in a file under the user's Documents folder. Each
' of the seven CheckedChanged handlers pairs one checkbox with one time label and one slot of the
' hour2, minute2 and second2 arrays. Each runs the same sequence: parse the label into minutes,
' multiply by the per-minute rate taken from setting(1), round to hundreds, show the charge, read
' the day's total file, add to it and rewrite it, then zero the slot and show the file's text in
' Label397. The fields md and emrooz5 are scratch values shared by the handlers and overwritten by
' whichever one runs. setting must be assigned and the three arrays allocated before any of these
' checkboxes is unchecked.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Bills the controller tied to Label11 and counter slot 2. It does its work only on the
    ''' transition to unchecked.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

        ' Checking the box does nothing. CheckedChanged also fires when code sets Checked, so
        ' setting it to False from code bills the controller too.
        If Not CheckBox3.Checked Then

            ' Takes text before the first colon as hours and text after it as minutes; anything
            ' after a second colon is not read. The rate per hour is divided by 60 to get a rate
            ' per minute. Example: "0:50" at a rate of 5000 gives 50 × 83.33 = 4166.67, stored as
            ' 4167. Text without a colon reads as 0 minutes. Val reads
            ' only leading digits and gives 0 for text that does not start with a number.
            md = (Val(Label11.Text.Split(":")(0)) * 60 + Val((Label11.Text & ":").Split(":")(1))) * (CDbl(setting(1)) / 60)

            ' Int(md / 10) * 10 drops the units digit, and Int(md / 100) * 100 drops units and
            ' tens, so their difference is the tens part alone. For 4167 that is 4160 - 4100 = 60,
            ' which is not zero, so the first branch runs.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                ' Adds 100 and removes the tens part, giving the next hundred up: 4160 + 100 - 60
                ' = 4200. This branch is reached only when the tens digit is not zero.
                md = Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100)
            Else
                ' Reached when the tens digit is zero, so only the units are dropped: 3005 becomes
                ' 3000, and 7500 stays 7500. A charge is raised to the next hundred only when its
                ' tens digit is non-zero.
                md = Int(md / 100) * 100
            End If

            ' MessageBox.Show is modal, so the total file is read and written only after staff
            ' dismiss the box. md is shown already rounded.
            MessageBox.Show("هزینه دسته اضافه   " & md.ToString & "  " & "تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' The file name is year-month-day with month and day converted from integers, so they
            ' carry no leading zeros. A new file therefore starts each calendar day, in the "Game
            ' Club" folder under the user's Documents.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                                 & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                ' Seeds a new day's file with "0" so that the read below finds an integer on the
                ' first charge of the day. The False argument overwrites rather than appends.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                    My.Computer.Clock.LocalTime.Year.ToString & _
                                                         "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                    "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                    "-naghd.cb", "0", False)
            End If
            ' This read, the add and the write below must run in this order. They form a
            ' read-modify-write of the stored total, and the seed step above ensures the read has
            ' a value.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                         "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                         "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                         "-naghd.cb")

            ' Overwrites the file with the old total plus this charge. For example, a stored 12000
            ' plus 4200 leaves "16200". The sum is Integer arithmetic, so a total beyond
            ' Integer.MaxValue throws OverflowException and the file keeps its previous value.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Clears slot 2 of the three counter arrays, which belong to this controller.
            hour2(2) = 0
            minute2(2) = 0
            second2(2) = 0

            Label11.Text = "0"
            ' The file was written just above, so this branch normally runs and Label397 shows the
            ' stored total as text.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                             & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                             My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                             "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Bills the controller tied to Label51 and counter slot 3. It runs the same sequence as
    ''' CheckBox3's handler; only the wording around the amount in the message differs.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox5.CheckedChanged

        If Not CheckBox5.Checked Then

            ' Example: "2:15" at a rate of 4000 gives 135 minutes × 66.67 = 9000 exactly. Val
            ' parses "02" as 2, so leading zeros in the label do not change the result.
            md = (Val(Label51.Text.Split(":")(0)) * 60 + Val((Label51.Text & ":").Split(":")(1))) * (CDbl(setting(1)) / 60)

            ' For 9000 the tens part is 9000 - 9000 = 0, so the else branch runs.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                ' Example: "0:7" at a rate of 3000 gives 7 × 50 = 350. The tens part is 350 - 300
                ' = 50, so md becomes 350 + 100 - 50 = 400.
                md = Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100)
            Else
                ' 9000 has no units either, so it is unchanged.
                md = Int(md / 100) * 100
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  " & "تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                                 & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                    My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                    "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                    "-naghd.cb", "0", False)
            End If
            ' Converts the stored text to Integer. A decimal value written into the file would be
            ' rounded here.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb")

            ' The new total replaces the file's whole content.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 3 belongs to the CheckBox5 / Label51 controller.
            hour2(3) = 0
            minute2(3) = 0
            second2(3) = 0

            Label51.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                             & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                ' The total is shown exactly as stored, with no number formatting applied.
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                             My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                             "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Bills the controller tied to Label41 and counter slot 4, with the same steps as the handlers
    ''' above.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged

        If Not CheckBox4.Checked Then

            ' Example: "0:0" gives 0. The message still appears and 0 is added to the file, so
            ' unchecking a controller that has no time still creates the day's file.
            md = (Val(Label41.Text.Split(":")(0)) * 60 + Val((Label41.Text & ":").Split(":")(1))) * (CDbl(setting(1)) / 60)

            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                ' Example: 1290 has a tens part of 1290 - 1200 = 90, so it becomes 1290 + 100 - 90
                ' = 1300.
                md = Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100)
            Else
                ' Example: 1 minute at a rate of 150 gives 2.5, which Integer conversion rounds to
                ' 2. Int(0.02) * 100 then yields 0, so small charges can vanish.
                md = Int(md / 100) * 100
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  " & "تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' The same daily file is shared by all seven handlers, so every controller's charge
            ' accumulates into one total.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                                 & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                    My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb")

            ' Adds this controller's rounded charge to whatever the other handlers have already
            ' stored today.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 4 belongs to the CheckBox4 / Label41 controller.
            hour2(4) = 0
            minute2(4) = 0
            second2(4) = 0

            Label41.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                             & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                ' Refreshes the shared total label after this controller's charge.
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                             My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                             "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Bills the controller tied to Label65 and counter slot 5, with the same steps as the handlers
    ''' above.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged

        If Not CheckBox7.Checked Then

            ' Example: "1:01" at a rate of 3000 gives 61 × 50 = 3050.
            md = (Val(Label65.Text.Split(":")(0)) * 60 + Val((Label65.Text & ":").Split(":")(1))) * (CDbl(setting(1)) / 60)

            ' For 3050 the tens part is 3050 - 3000 = 50, so the charge is rounded up.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                ' 3050 + 100 - 50 = 3100.
                md = Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100)
            Else
                ' Example: 3005 keeps only its hundreds and becomes 3000.
                md = Int(md / 100) * 100
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  " & "تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                                 & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                ' Creates the file with "0" only if it does not yet exist, so an existing total is
                ' never reset here.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                    My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb")

            ' Writes the new total back, replacing the old text.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                       "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                       "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                       "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 5 belongs to the CheckBox7 / Label65 controller.
            hour2(5) = 0
            minute2(5) = 0
            second2(5) = 0

            Label65.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                             & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                ' Shows the updated total in Label397.
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                             My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                             "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If

        End If

    End Sub

    ''' <summary>
    ''' Bills the controller tied to Label63 and counter slot 6, with the same steps as the handlers
    ''' above.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox6.CheckedChanged
        If Not CheckBox6.Checked Then

            ' Val stops at the first character that is not part of a number, so text such as "1h"
            ' before the colon counts as 1 hour.
            md = (Val(Label63.Text.Split(":")(0)) * 60 + Val((Label63.Text & ":").Split(":")(1))) * (CDbl(setting(1)) / 60)

            ' The tens part is always a multiple of 10 between 0 and 90, so ">= 1" means the same
            ' as "not zero".
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                ' Example: 199 has a tens part of 90, so it becomes 190 + 100 - 90 = 200.
                md = Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100)
            Else
                ' Example: 100 through 109 all become 100.
                md = Int(md / 100) * 100
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  " & "تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                                 & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                    My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb", "0", False)
            End If
            ' The previous total must be read after the seed write above, so the first charge of
            ' the day starts from 0.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                       "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                       "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                       "-naghd.cb")

            ' Stores the sum as plain integer text, the form the read step expects on the next
            ' charge.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                       "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                       "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                       "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 6 belongs to the CheckBox6 / Label63 controller.
            hour2(6) = 0
            minute2(6) = 0
            second2(6) = 0

            Label63.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                             & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                ' Label397 shows the updated total.
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                             My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                             "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Bills the controller tied to Label77 and counter slot 7, with the same steps as the handlers
    ''' above.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox9.CheckedChanged
        If Not CheckBox9.Checked Then

            ' Example: "3:00" at a rate of 2500 gives 180 × 41.67 = 7500.
            md = (Val(Label77.Text.Split(":")(0)) * 60 + Val((Label77.Text & ":").Split(":")(1))) * (CDbl(setting(1)) / 60)

            ' For 7500 the tens part is 0, so the charge keeps its hundreds.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                ' Example: 7520 would become 7520 + 100 - 20 = 7600.
                md = Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100)
            Else
                ' 7500 stays 7500.
                md = Int(md / 100) * 100
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  " & "تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                                 & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                    My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb", "0", False)
            End If
            ' Reads today's total, which the other six handlers also update.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                       "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                       "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                       "-naghd.cb")

            ' Writes back the previous total plus this charge.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                       "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                       "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                       "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 7 belongs to the CheckBox9 / Label77 controller.
            hour2(7) = 0
            minute2(7) = 0
            second2(7) = 0

            Label77.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                             & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                ' Shows the updated total in Label397.
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                             My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                             "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Bills the controller tied to Label75 and counter slot 8, the highest slot any handler
    ''' writes, with the same steps as the handlers above.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox8.CheckedChanged
        If Not CheckBox8.Checked Then

            ' Example: "0:30" at a rate of 6000 gives 30 × 100 = 3000, with no rounding needed.
            md = (Val(Label75.Text.Split(":")(0)) * 60 + Val((Label75.Text & ":").Split(":")(1))) * (CDbl(setting(1)) / 60)

            ' For 3000 the tens part is 0.
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                ' Example: 3010 would become 3010 + 100 - 10 = 3100.
                md = Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100)
            Else
                ' 3000 is unchanged.
                md = Int(md / 100) * 100
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  " & "تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                                 & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                    My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb", "0", False)
            End If
            ' Converts the file's text to the Integer total before adding the charge.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb")

            ' Replaces the file content with the updated total.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                My.Computer.Clock.LocalTime.Year.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                        "-" & My.Computer.Clock.LocalTime.Day.ToString & _
                                                        "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Slot 8 is the last index written, which sets the minimum array size noted on the
            ' field declarations.
            hour2(8) = 0
            minute2(8) = 0
            second2(8) = 0

            Label75.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString _
                                             & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = True Then
                ' Refreshes Label397 with the stored total after this controller's charge.
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & _
                                                             My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & _
                                                             "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If

        End If
    End Sub

End Class
