' Handles the counter form's events. When one of three extra-controller check boxes is cleared,
' its handler turns the time in the label beside it into a fee at setting(1) per hour and rounds
' that fee to hundreds. It then adds the fee to a per-day cash file under My Documents\Game Club
' and shows the new total in Label397. Thirty-six picture boxes title and show the single Form10
' and record a station number in shd, and thirty-six more put a station number in alertn before
' showing Form11. Another picture box rewrites one customer's phone number in users.cb, a menu
' item recolours the eight tab pages, and Button45 copies a snack into a cart list and re-totals
' it, with all state kept in form fields and plain-text files.
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Data.OleDb
Imports System.Math

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Station number, 1 to 36, of the last special-services click; it is public and is written
    ''' only after Form10.Show has returned.
    ''' </summary>
    Public shd As Integer

    ''' <summary>
    ''' Holds the typed phone number, then the whole rebuilt record for the selected customer.
    ''' </summary>
    Dim number As String
    ''' <summary>
    ''' Accumulates the new users.cb text; it is cleared at the start of each edit so records from
    ''' an earlier edit are not carried over.
    ''' </summary>
    Private ed As String
    ''' <summary>
    ''' Station number, 1 to 36, of the last alert click; it is set before Form11.Show is called.
    ''' </summary>
    Public alertn As Integer
    ''' <summary>
    ''' Fields of one cart line split on '-'; only the second field, the price, is used.
    ''' </summary>
    Private sabad() As String

    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents CheckBox42 As System.Windows.Forms.CheckBox
    Friend WithEvents Label243 As System.Windows.Forms.Label
    Friend WithEvents CheckBox72 As System.Windows.Forms.CheckBox
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Private WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Closes the extra-controller session shown in Label406 and kept in slot 70. Work is done only
    ''' on the change to unchecked, so ticking the box does nothing here.
    ''' </summary>
    Private Sub CheckBox72_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox72.CheckedChanged
        If CheckBox72.Checked = True Then : Else
            ' Label406 holds two ':'-separated parts: the first is weighted by 60, the second
            ' is added, and the sum is priced at setting(1)/60 each. Example: '1:30' at a rate of
            ' 6000 gives 90 * 100 = 9000.
            Me.md = ((Val(Label406.Text.Split(":")(0)) * 60) + Val((Label406.Text & ":").Split(":")(1))) * (setting(1) / 60)
            'I want to round off md to multiples of 100!
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                ' Int(md / 10) * 10 - Int(md / 100) * 100 isolates the tens part, and this sum
                ' equals the next multiple of 100. The units digit plays no part in the test.
                ' Example: 9050 has tens part 50, so 9050 + 100 - 50 = 9100.
                Me.md = Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100)
            Else
                ' Reached when the tens digit is 0, so the fee is cut to the hundred below: 9005
                ' becomes 9000 and 9000 stays 9000. A units digit alone never raises the fee.
                Me.md = Int(md / 100) * 100
            End If
            ' The message box is modal, so the cash file is updated only after the operator closes
            ' it.
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & Me.md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The day file name is year-month-day with no zero padding, then '-naghd.cb'. It is
            ' seeded with '0' on the day's first charge so the read below finds a number.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            ' The file holds nothing but the running total as text; it is read here, and the fee
            ' is added to it below.
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            ' Overwrites rather than appends (False), so the file stays a single number that grows
            ' by md on each close.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + Me.md).ToString, False)

            ' Clears slot 70's hour, minute and second so this controller's next session counts
            ' from zero.
            hour2(70) = 0 : minute2(70) = 0 : second2(70) = 0
            ' '0' has no ':' part, so Label406 must be refilled in 'a:b' form before this handler
            ' can price the next session.
            Label406.Text = "0"
            ' Shows the stored total read back from disk, so Label397 matches the file exactly.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
        End If
    End Sub

    ''' <summary>
    ''' Same pricing, rounding and day-file update as the CheckBox72 handler, applied to Label243
    ''' and slot 71; it also fires only on the change to unchecked.
    ''' </summary>
    Private Sub CheckBox42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox42.CheckedChanged
        If CheckBox42.Checked = True Then : Else
            ' Example: '0:45' at a rate of 4000 gives 45 * 4000 / 60 = 3000, which the test below
            ' leaves at 3000 because its tens digit is 0.
            md = ((Val(Label243.Text.Split(":")(0)) * 60) + Val((Label243.Text & ":").Split(":")(1))) * (setting(1) / 60)
            'I want to round off md to multiples of 100!
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                ' A tens digit of 1 to 9 rounds up: 3120 gives 3120 + 100 - 20 = 3200.
                md = Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100)
            Else
                ' With tens digit 0, 3009 drops its units and becomes 3000.
                md = Int(md / 100) * 100
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The file is created with '0' if it is missing, so the Integer read below has a value
            ' on the first charge of a day.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            ' Stores today's total plus this fee as plain text, replacing the old contents.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Resets slot 71 so the next session on this controller starts from zero.
            hour2(71) = 0 : minute2(71) = 0 : second2(71) = 0
            ' Label243 must get an 'a:b' value again before the next uncheck.
            Label243.Text = "0"
            ' Label397 is shared by all three controller handlers and always shows the day's
            ' stored total.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
        End If
    End Sub

    ''' <summary>
    ''' Same pricing, rounding and day-file update as the CheckBox72 handler, applied to Label293
    ''' and slot 72.
    ''' </summary>
    Private Sub CheckBox52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox52.CheckedChanged
        If CheckBox52.Checked = True Then : Else
            ' Uses the same weighting: '2:00' at 5000 gives 120 * 5000 / 60 = 10000.
            Me.md = ((Val(Label293.Text.Split(":")(0)) * 60) + Val((Label293.Text & ":").Split(":")(1))) * (setting(1) / 60)
            'I want to round off md to multiples of 100!
            If Int(md / 10) * 10 - Int(md / 100) * 100 >= 1 Then
                ' 10010 has tens part 10, so it becomes 10010 + 100 - 10 = 10100.
                Me.md = Int(md / 10) * 10 + 100 - (Int(md / 10) * 10 - Int(md / 100) * 100)
            Else
                ' 10000 and 10004 both end here as 10000.
                Me.md = Int(md / 100) * 100
            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " & Me.md.ToString & "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' The date-based name means a charge after midnight starts a new file at '0'.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") = False Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", "0", False)
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
            ' Same whole-file overwrite, keeping the day file a single number.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb", (emrooz5 + Me.md).ToString, False)

            ' Resets slot 72's time parts to zero.
            hour2(72) = 0 : minute2(72) = 0 : second2(72) = 0
            ' Label293 reads as 0 minutes until the timer writes an 'a:b' value again.
            Label293.Text = "0"
            ' Refreshes the shared total label from the file just written.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb")
        End If
    End Sub

    ''' <summary>
    ''' Opens the Form13 default instance without blocking; calling Show again on the same instance
    ''' creates no second copy.
    ''' </summary>
    Private Sub PictureBox208_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox208.Click
        Form13.Show()
    End Sub

    ''' <summary>
    ''' Each of the thirty-six special-services handlers titles the single Form10 default instance
    ''' with its station number, shows it, then stores the number in shd. Because shd is written
    ''' after Show, code run during Show, such as Form10's Load on first display, still sees the
    ''' previous station.
    ''' </summary>
    Private Sub PictureBox209_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox209.Click
        Form10.Text = "خدمات ویژه برای دستگاه 1"
        Form10.Show()
        shd = 1
    End Sub

    Private Sub PictureBox210_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox210.Click
        Form10.Text = "خدمات ویژه برای دستگاه 2"
        Form10.Show()
        shd = 2
    End Sub

    Private Sub PictureBox211_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox211.Click
        Form10.Text = "خدمات ویژه برای دستگاه 3"
        Form10.Show()
        shd = 3
    End Sub

    Private Sub PictureBox212_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox212.Click
        Form10.Text = "خدمات ویژه برای دستگاه 4"
        Form10.Show()
        shd = 4
    End Sub

    Private Sub PictureBox213_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox213.Click
        Form10.Text = "خدمات ویژه برای دستگاه 5"
        Form10.Show()
        shd = 5
    End Sub

    Private Sub PictureBox214_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox214.Click
        Form10.Text = "خدمات ویژه برای دستگاه 6"
        Form10.Show()
        shd = 6
    End Sub

    ''' <summary>
    ''' The picture box numbers do not follow station order: 220 down to 215 open stations 7 to 12.
    ''' </summary>
    Private Sub PictureBox220_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox220.Click
        Form10.Text = "خدمات ویژه برای دستگاه 7"
        Form10.Show()
        shd = 7
    End Sub

    Private Sub PictureBox219_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox219.Click
        Form10.Text = "خدمات ویژه برای دستگاه 8"
        Form10.Show()
        shd = 8
    End Sub

    Private Sub PictureBox218_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox218.Click
        Form10.Text = "خدمات ویژه برای دستگاه 9"
        Form10.Show()
        shd = 9
    End Sub

    Private Sub PictureBox217_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox217.Click
        Form10.Text = "خدمات ویژه برای دستگاه 10"
        Form10.Show()
        shd = 10
    End Sub

    Private Sub PictureBox216_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox216.Click
        Form10.Text = "خدمات ویژه برای دستگاه 11"
        Form10.Show()
        shd = 11
    End Sub

    Private Sub PictureBox215_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox215.Click
        Form10.Text = "خدمات ویژه برای دستگاه 12"
        Form10.Show()
        shd = 12
    End Sub

    ''' <summary>
    ''' 221, 223 and 222 map to stations 13, 14 and 15, and 224 to 226 continue with 16 to 18.
    ''' </summary>
    Private Sub PictureBox221_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox221.Click
        Form10.Text = "خدمات ویژه برای دستگاه 13"
        Form10.Show()
        shd = 13
    End Sub

    Private Sub PictureBox223_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox223.Click
        Form10.Text = "خدمات ویژه برای دستگاه 14"
        Form10.Show()
        shd = 14
    End Sub

    Private Sub PictureBox222_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox222.Click
        Form10.Text = "خدمات ویژه برای دستگاه 15"
        Form10.Show()
        shd = 15
    End Sub

    Private Sub PictureBox224_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox224.Click
        Form10.Text = "خدمات ویژه برای دستگاه 16"
        Form10.Show()
        shd = 16
    End Sub

    Private Sub PictureBox225_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox225.Click
        Form10.Text = "خدمات ویژه برای دستگاه 17"
        Form10.Show()
        shd = 17
    End Sub

    Private Sub PictureBox226_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox226.Click
        Form10.Text = "خدمات ویژه برای دستگاه 18"
        Form10.Show()
        shd = 18
    End Sub

    ''' <summary>
    ''' 232 down to 227 map to stations 19 to 24.
    ''' </summary>
    Private Sub PictureBox232_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox232.Click
        Form10.Text = "خدمات ویژه برای دستگاه 19"
        Form10.Show()
        shd = 19
    End Sub

    Private Sub PictureBox231_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox231.Click
        Form10.Text = "خدمات ویژه برای دستگاه 20"
        Form10.Show()
        shd = 20
    End Sub

    Private Sub PictureBox230_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox230.Click
        Form10.Text = "خدمات ویژه برای دستگاه 21"
        Form10.Show()
        shd = 21
    End Sub

    Private Sub PictureBox229_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox229.Click
        Form10.Text = "خدمات ویژه برای دستگاه 22"
        Form10.Show()
        shd = 22
    End Sub

    Private Sub PictureBox228_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox228.Click
        Form10.Text = "خدمات ویژه برای دستگاه 23"
        Form10.Show()
        shd = 23
    End Sub

    Private Sub PictureBox227_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox227.Click
        Form10.Text = "خدمات ویژه برای دستگاه 24"
        Form10.Show()
        shd = 24
    End Sub

    ''' <summary>
    ''' 233 to 238 map in order to stations 25 to 30.
    ''' </summary>
    Private Sub PictureBox233_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox233.Click
        Form10.Text = "خدمات ویژه برای دستگاه 25"
        Form10.Show()
        shd = 25
    End Sub

    Private Sub PictureBox234_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox234.Click
        Form10.Text = "خدمات ویژه برای دستگاه 26"
        Form10.Show()
        shd = 26
    End Sub

    Private Sub PictureBox235_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox235.Click
        Form10.Text = "خدمات ویژه برای دستگاه 27"
        Form10.Show()
        shd = 27
    End Sub

    Private Sub PictureBox236_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox236.Click
        Form10.Text = "خدمات ویژه برای دستگاه 28"
        Form10.Show()
        shd = 28
    End Sub

    Private Sub PictureBox237_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox237.Click
        Form10.Text = "خدمات ویژه برای دستگاه 29"
        Form10.Show()
        shd = 29
    End Sub

    Private Sub PictureBox238_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox238.Click
        Form10.Text = "خدمات ویژه برای دستگاه 30"
        Form10.Show()
        shd = 30
    End Sub

    ''' <summary>
    ''' 244 down to 239 map to stations 31 to 36.
    ''' </summary>
    Private Sub PictureBox244_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox244.Click
        Form10.Text = "خدمات ویژه برای دستگاه 31"
        Form10.Show()
        shd = 31
    End Sub

    Private Sub PictureBox243_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox243.Click
        Form10.Text = "خدمات ویژه برای دستگاه 32"
        Form10.Show()
        shd = 32
    End Sub

    Private Sub PictureBox242_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox242.Click
        Form10.Text = "خدمات ویژه برای دستگاه 33"
        Form10.Show()
        shd = 33
    End Sub

    Private Sub PictureBox241_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox241.Click
        Form10.Text = "خدمات ویژه برای دستگاه 34"
        Form10.Show()
        shd = 34
    End Sub

    Private Sub PictureBox240_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox240.Click
        Form10.Text = "خدمات ویژه برای دستگاه 35"
        Form10.Show()
        shd = 35
    End Sub

    Private Sub PictureBox239_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox239.Click
        Form10.Text = "خدمات ویژه برای دستگاه 36"
        Form10.Show()
        shd = 36
    End Sub

    ''' <summary>
    ''' Runs when TextBox11 changes but edits TextBox8, removing '-', '`' and '~'. The '-' and '~'
    ''' marks are the field and record separators this form uses in users.cb. Setting TextBox8.Text
    ''' raises TextBox8's own event rather than this one, so the handler does not run itself again.
    ''' </summary>
    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        TextBox8.Text = TextBox8.Text.Replace("-", "")
        TextBox8.Text = TextBox8.Text.Replace("`", "")
        TextBox8.Text = TextBox8.Text.Replace("~", "")
        TextBox8.Text = TextBox8.Text.Replace("--", "")
    End Sub

    ''' <summary>
    ''' Replaces the phone number of the customer selected in ComboBox1 and saves every record back
    ''' to users.cb.
    ''' </summary>
    Private Sub PictureBox245_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox245.Click
        ' Nothing happens while no customer is selected.
        If ComboBox1.SelectedIndex = -1 Then
        Else
            ed = ""
            ' InputBox returns an empty string on Cancel, and the next test treats that as no
            ' change.
            number = InputBox("شماره تلفن جدید را وارد نمایید", "Game Club").Replace("-", "").Replace("`", "").Replace("~", "")
            If String.IsNullOrEmpty(number) Then : Else
                ' The label shows only the new number, not the whole record.
                Label367.Text = number
                ' Keeps the first two '-' fields of users(k + 1) and puts the new number third,
                ' dropping any further fields. Example: 'a-b-111' with input 222 becomes
                ' 'a-b-222'. The typed number has lost any '-', '`' and '~', since those split
                ' fields and records when the file is read back.
                number = users(ComboBox1.SelectedIndex + 1).Split("-")(0) & "-" & users(ComboBox1.SelectedIndex + 1).Split("-")(1) & "-" & number
                ' Text 'r0~r1~r2~' splits into r0, r1, r2 and an empty last item. Looping to
                ' Length - 2 skips that empty item, and the '~' written after each record restores
                ' the trailing separator.
                For i = 0 To users.Length - 2
                    If i = ComboBox1.SelectedIndex + 1 Then
                        ed = ed & number & "~"
                    Else
                        ed = ed & users(i) & "~"
                    End If
                Next
                ' Replaces the whole file with the rebuilt text.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb", ed, False)
                ' Reloads users from disk so the next edit indexes the records as saved.
                users = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
                MessageBox.Show("شماره تلفن مشتری تغییر یافت", "Game club", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each of the thirty-six alert handlers stores its station number in alertn before showing the
    ''' single Form11, so the value is already set while Form11 is shown; picture boxes 247 to 276
    ''' map in order to stations 1 to 30.
    ''' </summary>
    Private Sub PictureBox247_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox247.Click
        alertn = 1
        Form11.Show()
    End Sub

    ''' <summary>
    ''' Opens the Form9 default instance without blocking.
    ''' </summary>
    Private Sub PictureBox283_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox283.Click
        Form9.Show()
    End Sub

    Private Sub PictureBox248_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox248.Click
        alertn = 2
        Form11.Show()
    End Sub

    Private Sub PictureBox249_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox249.Click
        alertn = 3
        Form11.Show()
    End Sub

    Private Sub PictureBox250_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox250.Click
        alertn = 4
        Form11.Show()
    End Sub

    Private Sub PictureBox251_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox251.Click
        alertn = 5
        Form11.Show()
    End Sub

    Private Sub PictureBox252_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox252.Click
        alertn = 6
        Form11.Show()
    End Sub

    Private Sub PictureBox253_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox253.Click
        alertn = 7
        Form11.Show()
    End Sub

    Private Sub PictureBox254_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox254.Click
        alertn = 8
        Form11.Show()
    End Sub

    Private Sub PictureBox255_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox255.Click
        alertn = 9
        Form11.Show()
    End Sub

    Private Sub PictureBox256_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox256.Click
        alertn = 10
        Form11.Show()
    End Sub

    Private Sub PictureBox257_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox257.Click
        alertn = 11
        Form11.Show()
    End Sub

    Private Sub PictureBox258_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox258.Click
        alertn = 12
        Form11.Show()
    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click

    End Sub

    ''' <summary>
    ''' The alert row continues at 259 with station 13.
    ''' </summary>
    Private Sub PictureBox259_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox259.Click
        alertn = 13
        Form11.Show()
    End Sub

    Private Sub PictureBox260_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox260.Click
        alertn = 14
        Form11.Show()
    End Sub

    Private Sub PictureBox261_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox261.Click
        alertn = 15
        Form11.Show()
    End Sub

    Private Sub PictureBox262_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox262.Click
        alertn = 16
        Form11.Show()
    End Sub

    Private Sub PictureBox263_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox263.Click
        alertn = 17
        Form11.Show()
    End Sub

    Private Sub PictureBox264_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox264.Click
        alertn = 18
        Form11.Show()
    End Sub

    Private Sub PictureBox265_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox265.Click
        alertn = 19
        Form11.Show()
    End Sub

    Private Sub PictureBox266_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox266.Click
        alertn = 20
        Form11.Show()
    End Sub

    Private Sub PictureBox267_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox267.Click
        alertn = 21
        Form11.Show()
    End Sub

    Private Sub PictureBox268_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox268.Click
        alertn = 22
        Form11.Show()
    End Sub

    Private Sub PictureBox269_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox269.Click
        alertn = 23
        Form11.Show()
    End Sub

    Private Sub PictureBox270_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox270.Click
        alertn = 24
        Form11.Show()
    End Sub

    Private Sub PictureBox271_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox271.Click
        alertn = 25
        Form11.Show()
    End Sub

    Private Sub PictureBox272_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox272.Click
        alertn = 26
        Form11.Show()
    End Sub

    Private Sub PictureBox273_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox273.Click
        alertn = 27
        Form11.Show()
    End Sub

    Private Sub PictureBox274_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox274.Click
        alertn = 28
        Form11.Show()
    End Sub

    Private Sub PictureBox275_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox275.Click
        alertn = 29
        Form11.Show()
    End Sub

    Private Sub PictureBox276_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox276.Click
        alertn = 30
        Form11.Show()
    End Sub

    ''' <summary>
    ''' 282 down to 277 map to stations 31 to 36, in reverse of the picture box numbers.
    ''' </summary>
    Private Sub PictureBox282_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox282.Click
        alertn = 31
        Form11.Show()
    End Sub

    Private Sub PictureBox281_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox281.Click
        alertn = 32
        Form11.Show()
    End Sub

    Private Sub PictureBox280_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox280.Click
        alertn = 33
        Form11.Show()
    End Sub

    Private Sub PictureBox279_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox279.Click
        alertn = 34
        Form11.Show()
    End Sub

    Private Sub PictureBox278_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox278.Click
        alertn = 35
        Form11.Show()
    End Sub

    Private Sub PictureBox277_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox277.Click
        alertn = 36
        Form11.Show()
    End Sub


    ''' <summary>
    ''' Cancel leaves the tabs as they are. All eight tab pages get the same colour, and this method
    ''' does not store it anywhere.
    ''' </summary>
    Private Sub رنگزمینهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles رنگزمینهToolStripMenuItem.Click
        If ColorDialog1.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        TabPage1.BackColor = ColorDialog1.Color
        TabPage2.BackColor = ColorDialog1.Color
        TabPage3.BackColor = ColorDialog1.Color
        TabPage4.BackColor = ColorDialog1.Color
        TabPage5.BackColor = ColorDialog1.Color
        TabPage6.BackColor = ColorDialog1.Color
        TabPage7.BackColor = ColorDialog1.Color
        TabPage8.BackColor = ColorDialog1.Color
    End Sub


    ''' <summary>
    ''' Copies the selected snack from ListBox9 into the cart ListBox10 and recomputes the cart
    ''' total in TextBox9.
    ''' </summary>
    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        If ListBox9.Items.Count > 0 Then
            ' The add runs only while a snack is selected.
            If ListBox9.SelectedIndex > -1 Then
                ' The total is rebuilt from zero each time, so it always equals the sum over
                ' ListBox10.
                kolsabad = 0
                ' ListBox9 keeps the item, so the same snack can be added again, and each copy is
                ' counted.
                ListBox10.Items.Add(ListBox9.SelectedItem)
                For i = 0 To ListBox10.Items.Count - 1
                    ' Each line must look like 'name-price'. A line with no '-' throws on
                    ' sabad(1), and a line with more '-' fields still uses only the second.
                    sabad = ListBox10.Items.Item(i).ToString.Split("-")
                    ' Val reads leading digits and ignores the rest, so '1500 x' counts as 1500
                    ' and a non-numeric price as 0. Example: 'Chips-2000' plus 'Soda-1500' totals
                    ' 3500.
                    kolsabad = kolsabad + Val(sabad(1))
                Next
                ' The Integer total is converted implicitly to text for display.
                TextBox9.Text = kolsabad
            End If
        End If
    End Sub

    ''' <summary>
    ''' Takes the selected line out of the cart ListBox10 and totals the rest again, as Form10's
    ''' Button46 does for a station's basket.
    ''' </summary>
    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
        kolsabad = 0
        ListBox10.Items.Remove(ListBox10.SelectedItem)
        For i = 0 To ListBox10.Items.Count - 1
            sabad = ListBox10.Items.Item(i).ToString.Split("-")
            kolsabad = kolsabad + Val(sabad(1))
        Next
        TextBox9.Text = kolsabad
    End Sub

    ''' <summary>
    ''' Adds the new item (name TextBox24, price TextBox25) to kala.cb as "name - price~", the
    ''' record the snack lists, Form10 and the sales reports split on "~" and "-".
    ''' </summary>
    Private Sub Button47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button47.Click
        If TextBox24.Text = "" Then
            MessageBox.Show("نام کالا را وارد نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\kala.cb", TextBox24.Text & " - " & TextBox25.Text & "~", True)
            TextBox24.Text = ""
            TextBox25.Text = "0"
            Kalalist()
        End If
    End Sub

    ''' <summary>
    ''' Deletes the item selected in ListBox11 from kala.cb; list index i is record i.
    ''' </summary>
    Private Sub Button48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button48.Click
        If ListBox11.SelectedIndex = -1 Then
            MessageBox.Show("کالای مورد نظر را انتخاب نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ElseIf MessageBox.Show("آیا مطمئنید ؟", "حذف کالا", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            Kalaset(ListBox11.SelectedIndex, "")
        End If
    End Sub

    ''' <summary>
    ''' Replaces the item selected in ListBox11 by the name and price typed in TextBox24 and
    ''' TextBox25.
    ''' </summary>
    Private Sub Button49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button49.Click
        If ListBox11.SelectedIndex = -1 Or TextBox24.Text = "" Then
            MessageBox.Show("کالا را انتخاب و نام و قیمت جدید را وارد نمایید", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            Kalaset(ListBox11.SelectedIndex, TextBox24.Text & " - " & TextBox25.Text & "~")
            TextBox24.Text = ""
            TextBox25.Text = "0"
        End If
    End Sub

    ''' <summary>
    ''' Rewrites kala.cb with record n replaced by the given text ("" deletes it), then refills
    ''' the lists.
    ''' </summary>
    Private Sub Kalaset(ByVal n As Integer, ByVal record As String)
        kvl = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\kala.cb").Split("~")
        Dim kala As String = ""
        For i = 0 To kvl.Length - 2
            If i = n Then kala &= record Else kala &= kvl(i) & "~"
        Next
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\kala.cb", kala, False)
        Kalalist()
    End Sub

    ''' <summary>
    ''' Fills ListBox9 and ListBox11 from kala.cb as the snack-bar tab does when it is opened.
    ''' </summary>
    Private Sub Kalalist()
        ListBox9.Items.Clear()
        ListBox11.Items.Clear()
        kvl = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\kala.cb").Split("~")
        For i = 0 To kvl.Length - 2
            ListBox9.Items.Add(kvl(i).Split("-")(0) & " - " & kvl(i).Split("-")(1))
            ListBox11.Items.Add(kvl(i).Split("-")(0) & " - " & kvl(i).Split("-")(1))
        Next
    End Sub

    ''' <summary>
    ''' The item name may not hold the "-" and "~" that separate kala.cb's fields and records.
    ''' </summary>
    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        TextBox24.Text = TextBox24.Text.Replace("-", "").Replace("~", "")
    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        If IsNumeric(TextBox25.Text) = False Then
            TextBox25.Text = "0"
            TextBox25.SelectionStart = TextBox25.Text.Length
        End If
    End Sub

    ''' <summary>
    ''' A reminder for station 2 (station 3 below), which Form3 shows when that station's session
    ''' is closed.
    ''' </summary>
    Private Sub PictureBox297_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox297.Click
        note(2) = InputBox("یادآوری برای دستگاه 2", "یادآوری", note(2))
    End Sub

    Private Sub PictureBox298_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox298.Click
        note(3) = InputBox("یادآوری برای دستگاه 3", "یادآوری", note(3))
    End Sub
End Class
