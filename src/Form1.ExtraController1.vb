' Bills an extra controller when CheckBox2 is cleared. The time on Label12 is priced with
' setting(1) and rounded to hundreds, then shown in a message box. The amount is added to a
' per-day total file under My Documents, the index-1 timer and Label12 are zeroed, and Label397
' shows the new total.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label12 As System.Windows.Forms.Label

    Dim md As Integer
    Public setting() As String
    Dim emrooz5 As Integer
    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = False Then


            ' Label12 is read as hours:minutes, so total minutes times setting(1)/60 gives the
            ' charge, and storing the Double in the Integer md rounds it. Example: "1:30" at 5000
            ' gives 90 * 83.33 = 7500.
            md = (Val(Label12.Text.Split(":")(0)) * 60 + Val((Label12.Text & ":").Split(":")(1))) * (setting(1) / 60)
            ' This tests the tens digit. For 7550 it gives 7550 - 7500 = 50, so md becomes 7550 +
            ' 100 - 50 = 7600. For 7500 or 7505 it gives 0, and the else branch keeps 7500.
            If 10 * Int(md / 10) - 100 * Int(md / 100) >= 1 Then
                md = 10 * Int(md / 10) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = 100 * Int(md / 100)
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The file name uses unpadded year-month-day, so each day starts a new file seeded
            ' with "0".
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            End If
            ' The file text converts implicitly to Integer, so it must hold a plain number.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)
            ' Index 1 of these arrays holds this controller's timer.
            hour2(1) = 0
            minute2(1) = 0
            second2(1) = 0
            Label12.Text = "0"
            If (My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")) Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            End If


        End If
    End Sub

End Class
