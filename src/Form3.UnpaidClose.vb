' Records an unpaid close-out for one station and then returns that station to its idle state on
' the main form. Everything is keyed by Form1.stationnumber, which is read from the Form1 default
' instance. That default instance also holds the per-station arrays (hour, minute, second, onof,
' khadamatv, note, khadamatvinf, jabeja) that this code reads and clears. Order matters: the log
' record is written first, because it reads hour and minute for the station before the Select Case
' zeroes them. After the station-specific reset, a shared tail runs for every confirmed close. It
' lowers Form1's counter label, deletes the station's temp file, re-enables Form1 and clears the
' jabeja entry and medit.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only when the operator clicks Button4. The whole body sits inside the confirmation
    ''' check, so answering No leaves the log, the arrays and Form1's controls exactly as they were.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The dialog offers only Yes and No buttons with a warning icon. Any result other than
        ' DialogResult.Yes, including closing the box, skips every step below.
        If MessageBox.Show("آیا اطمینان دارید ؟", "بستن فاکتور بدون پرداخت", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            ' Appends one record to a per-day file under MyDocuments\Game Club. The date part of
            ' the file name is not zero-padded, so month 3 and day 7 give "-3-7-factor.cb". The
            ' append flag True means records from the same day pile up in one file. Each record
            ' starts with a backtick and has no line break, so records must be told apart by the
            ' backtick and fields by the tilde. Text in any field that contains ~ or ` would shift
            ' the fields when split.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-factor.cb", "`" & Label18.Text & "~" & Label24.Text & "~" & Label401.Text & "~" & TextBox2.Text & "~" & Label1.Text & "~" & Label13.Text & "~" & "بدون پرداخت" & "~" & TextBox1.Text & "~" & Str(Form1.hour(Form1.stationnumber)) & " :" & Str(Form1.minute(Form1.stationnumber)) & "~" & My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & "~" & Label3.Text, True)
            ' The note and khadamatvinf entries are cleared before the Select Case. They are
            ' emptied for any station number, even one that no Case below matches.
            Form1.note(Form1.stationnumber) = ""
            Form1.khadamatvinf(Form1.stationnumber) = ""
            ' Chooses which set of Form1 controls to reset. There is no Case Else, so a station
            ' number outside 1 to 36 resets no controls and leaves this form open. The tail after
            ' End Select still runs for such a number.
            Select Case Form1.stationnumber
                ' Every Case follows the same steps for its station. It sets the two header labels
                ' back to their placeholder captions and a value label to "0". It then swaps in
                ' the khamoosh image, puts the start caption back on the station's button and
                ' shows "00:00:00". Finally it zeroes that station's entries in onof, hour,
                ' minute, second and khadamatv, sets the group's background to the non resource
                ' and closes this form.
                Case 1
                    ' These captions are plain text with a trailing space in the first one. Any
                    ' code that compares a label to its placeholder must match this text exactly.
                    Form1.Label1.Text = "کد مشتری "
                    Form1.Label2.Text = "نام"
                    Form1.Label39.Text = "0"
                    Form1.PictureBox1.Image = My.Resources.khamoosh
                    Form1.Button1.Text = "شروع"
                    Form1.Label3.Text = "00:00:00"
                    ' These array entries are zeroed only after the record above has been written.
                    ' Moving this reset ahead of the WriteAllText call would log " 0 : 0" for the
                    ' station's counters.
                    Form1.onof(1) = 0
                    Form1.hour(1) = 0
                    Form1.minute(1) = 0
                    Form1.second(1) = 0
                    ' The khadamatv entry for the station drops to 0 along with the timers. The
                    ' closed bill therefore carries no service amount into the station's next
                    ' session.
                    Form1.khadamatv(1) = 0
                    Form1.GroupBox1.BackgroundImage = My.Resources.non
                    ' Close does not leave the Sub. Control carries on past End Select, so the
                    ' counter, temp-file and flag steps below still run after the form is closed.
                    Me.Close()

                Case 2
                    Form1.Label24.Text = "کد مشتری "
                    Form1.Label23.Text = "نام"
                    Form1.Label13.Text = "0"
                    Form1.PictureBox2.Image = My.Resources.khamoosh
                    Form1.Button2.Text = "شروع"
                    Form1.Label22.Text = "00:00:00"
                    Form1.onof(2) = 0
                    Form1.hour(2) = 0
                    Form1.minute(2) = 0
                    Form1.second(2) = 0
                    Form1.khadamatv(2) = 0
                    Form1.GroupBox2.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 3
                    Form1.Label36.Text = "کد مشتری "
                    Form1.Label35.Text = "نام"
                    Form1.Label25.Text = "0"
                    Form1.PictureBox3.Image = My.Resources.khamoosh
                    Form1.Button3.Text = "شروع"
                    Form1.Label34.Text = "00:00:00"
                    Form1.onof(3) = 0
                    Form1.hour(3) = 0
                    Form1.minute(3) = 0
                    Form1.second(3) = 0
                    Form1.khadamatv(3) = 0
                    Form1.GroupBox3.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 4
                    Form1.Label48.Text = "کد مشتری "
                    Form1.Label47.Text = "نام"
                    Form1.Label37.Text = "0"
                    Form1.PictureBox4.Image = My.Resources.khamoosh
                    Form1.Button4.Text = "شروع"
                    Form1.Label46.Text = "00:00:00"
                    Form1.onof(4) = 0
                    Form1.hour(4) = 0
                    Form1.minute(4) = 0
                    Form1.second(4) = 0
                    Form1.khadamatv(4) = 0
                    Form1.GroupBox4.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 5
                    Form1.Label60.Text = "کد مشتری "
                    Form1.Label59.Text = "نام"
                    Form1.Label49.Text = "0"
                    Form1.PictureBox5.Image = My.Resources.khamoosh
                    Form1.Button5.Text = "شروع"
                    Form1.Label58.Text = "00:00:00"
                    Form1.onof(5) = 0
                    Form1.hour(5) = 0
                    Form1.minute(5) = 0
                    Form1.second(5) = 0
                    Form1.khadamatv(5) = 0
                    Form1.GroupBox5.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 6
                    Form1.Label72.Text = "کد مشتری "
                    Form1.Label71.Text = "نام"
                    Form1.Label61.Text = "0"
                    Form1.PictureBox6.Image = My.Resources.khamoosh
                    Form1.Button6.Text = "شروع"
                    Form1.Label70.Text = "00:00:00"
                    Form1.onof(6) = 0
                    Form1.hour(6) = 0
                    Form1.minute(6) = 0
                    Form1.second(6) = 0
                    Form1.khadamatv(6) = 0
                    Form1.GroupBox6.BackgroundImage = My.Resources.non
                    Me.Close()

                ' From station 7 to 12 the buttons run backwards, Button12 down to Button7, while
                ' the PictureBox and GroupBox numbers match the station. The control suffix cannot
                ' be taken from the station number here.
                Case 7
                    Form1.Label144.Text = "کد مشتری "
                    Form1.Label143.Text = "نام"
                    Form1.Label133.Text = "0"
                    Form1.PictureBox7.Image = My.Resources.khamoosh
                    Form1.Button12.Text = "شروع"
                    Form1.Label142.Text = "00:00:00"
                    Form1.onof(7) = 0
                    Form1.hour(7) = 0
                    Form1.minute(7) = 0
                    Form1.second(7) = 0
                    Form1.khadamatv(7) = 0
                    Form1.GroupBox7.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 8
                    Form1.Label132.Text = "کد مشتری "
                    Form1.Label131.Text = "نام"
                    Form1.Label121.Text = "0"
                    Form1.PictureBox8.Image = My.Resources.khamoosh
                    Form1.Button11.Text = "شروع"
                    Form1.Label130.Text = "00:00:00"
                    Form1.onof(8) = 0
                    Form1.hour(8) = 0
                    Form1.minute(8) = 0
                    Form1.second(8) = 0
                    Form1.khadamatv(8) = 0
                    Form1.GroupBox8.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 9
                    Form1.Label120.Text = "کد مشتری "
                    Form1.Label119.Text = "نام"
                    Form1.Label109.Text = "0"
                    Form1.PictureBox9.Image = My.Resources.khamoosh
                    Form1.Button10.Text = "شروع"
                    Form1.Label118.Text = "00:00:00"
                    Form1.onof(9) = 0
                    Form1.hour(9) = 0
                    Form1.minute(9) = 0
                    Form1.second(9) = 0
                    Form1.khadamatv(9) = 0
                    Form1.GroupBox9.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 10
                    Form1.Label108.Text = "کد مشتری "
                    Form1.Label107.Text = "نام"
                    Form1.Label97.Text = "0"
                    Form1.PictureBox10.Image = My.Resources.khamoosh
                    Form1.Button9.Text = "شروع"
                    Form1.Label106.Text = "00:00:00"
                    Form1.onof(10) = 0
                    Form1.hour(10) = 0
                    Form1.minute(10) = 0
                    Form1.second(10) = 0
                    Form1.khadamatv(10) = 0
                    Form1.GroupBox10.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 11
                    Form1.Label96.Text = "کد مشتری "
                    Form1.Label95.Text = "نام"
                    Form1.Label85.Text = "0"
                    Form1.PictureBox11.Image = My.Resources.khamoosh
                    Form1.Button8.Text = "شروع"
                    Form1.Label94.Text = "00:00:00"
                    Form1.onof(11) = 0
                    Form1.hour(11) = 0
                    Form1.minute(11) = 0
                    Form1.second(11) = 0
                    Form1.khadamatv(11) = 0
                    Form1.GroupBox11.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 12
                    Form1.Label84.Text = "کد مشتری "
                    Form1.Label83.Text = "نام"
                    Form1.Label73.Text = "0"
                    Form1.PictureBox12.Image = My.Resources.khamoosh
                    Form1.Button7.Text = "شروع"
                    Form1.Label82.Text = "00:00:00"
                    Form1.onof(12) = 0
                    Form1.hour(12) = 0
                    Form1.minute(12) = 0
                    Form1.second(12) = 0
                    Form1.khadamatv(12) = 0
                    Form1.GroupBox12.BackgroundImage = My.Resources.non
                    Me.Close()

                ' From station 13 to 18 the PictureBox numbers follow the station, but the Button
                ' and GroupBox numbers run backwards from 18 to 13. Station 13 resets GroupBox18,
                ' not GroupBox13.
                Case 13
                    Form1.Label216.Text = "کد مشتری "
                    Form1.Label215.Text = "نام"
                    Form1.Label205.Text = "0"
                    Form1.PictureBox13.Image = My.Resources.khamoosh
                    Form1.Button18.Text = "شروع"
                    Form1.Label214.Text = "00:00:00"
                    Form1.onof(13) = 0
                    Form1.hour(13) = 0
                    Form1.minute(13) = 0
                    Form1.second(13) = 0
                    Form1.khadamatv(13) = 0
                    Form1.GroupBox18.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 14
                    Form1.Label204.Text = "کد مشتری "
                    Form1.Label203.Text = "نام"
                    Form1.Label193.Text = "0"
                    Form1.PictureBox14.Image = My.Resources.khamoosh
                    Form1.Button17.Text = "شروع"
                    Form1.Label202.Text = "00:00:00"
                    Form1.onof(14) = 0
                    Form1.hour(14) = 0
                    Form1.minute(14) = 0
                    Form1.second(14) = 0
                    Form1.khadamatv(14) = 0
                    Form1.GroupBox17.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 15
                    Form1.Label192.Text = "کد مشتری "
                    Form1.Label191.Text = "نام"
                    Form1.Label181.Text = "0"
                    Form1.PictureBox15.Image = My.Resources.khamoosh
                    Form1.Button16.Text = "شروع"
                    Form1.Label190.Text = "00:00:00"
                    Form1.onof(15) = 0
                    Form1.hour(15) = 0
                    Form1.minute(15) = 0
                    Form1.second(15) = 0
                    Form1.khadamatv(15) = 0
                    Form1.GroupBox16.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 16
                    Form1.Label180.Text = "کد مشتری "
                    Form1.Label179.Text = "نام"
                    Form1.Label169.Text = "0"
                    Form1.PictureBox16.Image = My.Resources.khamoosh
                    Form1.Button15.Text = "شروع"
                    Form1.Label178.Text = "00:00:00"
                    Form1.onof(16) = 0
                    Form1.hour(16) = 0
                    Form1.minute(16) = 0
                    Form1.second(16) = 0
                    Form1.khadamatv(16) = 0
                    Form1.GroupBox15.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 17
                    Form1.Label168.Text = "کد مشتری "
                    Form1.Label167.Text = "نام"
                    Form1.Label157.Text = "0"
                    Form1.PictureBox17.Image = My.Resources.khamoosh
                    Form1.Button14.Text = "شروع"
                    Form1.Label166.Text = "00:00:00"
                    Form1.onof(17) = 0
                    Form1.hour(17) = 0
                    Form1.minute(17) = 0
                    Form1.second(17) = 0
                    Form1.khadamatv(17) = 0
                    Form1.GroupBox14.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 18
                    Form1.Label156.Text = "کد مشتری "
                    Form1.Label155.Text = "نام"
                    Form1.Label145.Text = "0"
                    Form1.PictureBox18.Image = My.Resources.khamoosh
                    Form1.Button13.Text = "شروع"
                    Form1.Label154.Text = "00:00:00"
                    Form1.onof(18) = 0
                    Form1.hour(18) = 0
                    Form1.minute(18) = 0
                    Form1.second(18) = 0
                    Form1.khadamatv(18) = 0
                    Form1.GroupBox13.BackgroundImage = My.Resources.non
                    Me.Close()

                ' Stations 19 to 24 repeat that layout: PictureBox19 to 24 go up, while the Button
                ' and GroupBox numbers fall from 24 to 19.
                Case 19
                    Form1.Label288.Text = "کد مشتری "
                    Form1.Label287.Text = "نام"
                    Form1.Label277.Text = "0"
                    Form1.PictureBox19.Image = My.Resources.khamoosh
                    Form1.Button24.Text = "شروع"
                    Form1.Label286.Text = "00:00:00"
                    Form1.onof(19) = 0
                    Form1.hour(19) = 0
                    Form1.minute(19) = 0
                    Form1.second(19) = 0
                    Form1.khadamatv(19) = 0
                    Form1.GroupBox24.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 20
                    Form1.Label276.Text = "کد مشتری "
                    Form1.Label275.Text = "نام"
                    Form1.Label265.Text = "0"
                    Form1.PictureBox20.Image = My.Resources.khamoosh
                    Form1.Button23.Text = "شروع"
                    Form1.Label274.Text = "00:00:00"
                    Form1.onof(20) = 0
                    Form1.hour(20) = 0
                    Form1.minute(20) = 0
                    Form1.second(20) = 0
                    Form1.khadamatv(20) = 0
                    Form1.GroupBox23.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 21
                    Form1.Label264.Text = "کد مشتری "
                    Form1.Label263.Text = "نام"
                    Form1.Label253.Text = "0"
                    Form1.PictureBox21.Image = My.Resources.khamoosh
                    Form1.Button22.Text = "شروع"
                    Form1.Label262.Text = "00:00:00"
                    Form1.onof(21) = 0
                    Form1.hour(21) = 0
                    Form1.minute(21) = 0
                    Form1.second(21) = 0
                    Form1.khadamatv(21) = 0
                    Form1.GroupBox22.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 22
                    Form1.Label252.Text = "کد مشتری "
                    Form1.Label251.Text = "نام"
                    Form1.Label241.Text = "0"
                    Form1.PictureBox22.Image = My.Resources.khamoosh
                    Form1.Button21.Text = "شروع"
                    Form1.Label250.Text = "00:00:00"
                    Form1.onof(22) = 0
                    Form1.hour(22) = 0
                    Form1.minute(22) = 0
                    Form1.second(22) = 0
                    Form1.khadamatv(22) = 0
                    Form1.GroupBox21.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 23
                    Form1.Label240.Text = "کد مشتری "
                    Form1.Label239.Text = "نام"
                    Form1.Label229.Text = "0"
                    Form1.PictureBox23.Image = My.Resources.khamoosh
                    Form1.Button20.Text = "شروع"
                    Form1.Label238.Text = "00:00:00"
                    Form1.onof(23) = 0
                    Form1.hour(23) = 0
                    Form1.minute(23) = 0
                    Form1.second(23) = 0
                    Form1.khadamatv(23) = 0
                    Form1.GroupBox20.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 24
                    Form1.Label228.Text = "کد مشتری "
                    Form1.Label227.Text = "نام"
                    Form1.Label217.Text = "0"
                    Form1.PictureBox24.Image = My.Resources.khamoosh
                    Form1.Button19.Text = "شروع"
                    Form1.Label226.Text = "00:00:00"
                    Form1.onof(24) = 0
                    Form1.hour(24) = 0
                    Form1.minute(24) = 0
                    Form1.second(24) = 0
                    Form1.khadamatv(24) = 0
                    Form1.GroupBox19.BackgroundImage = My.Resources.non
                    Me.Close()

                ' From station 25 to 30 all three control numbers count down from 36 to 31.
                ' Station 25 therefore drives PictureBox36, Button36 and GroupBox36.
                Case 25
                    Form1.Label360.Text = "کد مشتری "
                    Form1.Label359.Text = "نام"
                    Form1.Label351.Text = "0"
                    Form1.PictureBox36.Image = My.Resources.khamoosh
                    Form1.Button36.Text = "شروع"
                    Form1.Label358.Text = "00:00:00"
                    Form1.onof(25) = 0
                    Form1.hour(25) = 0
                    Form1.minute(25) = 0
                    Form1.second(25) = 0
                    Form1.khadamatv(25) = 0
                    Form1.GroupBox36.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 26
                    Form1.Label350.Text = "کد مشتری "
                    Form1.Label349.Text = "نام"
                    Form1.Label341.Text = "0"
                    Form1.PictureBox35.Image = My.Resources.khamoosh
                    Form1.Button35.Text = "شروع"
                    Form1.Label348.Text = "00:00:00"
                    Form1.onof(26) = 0
                    Form1.hour(26) = 0
                    Form1.minute(26) = 0
                    Form1.second(26) = 0
                    Form1.khadamatv(26) = 0
                    Form1.GroupBox35.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 27
                    Form1.Label340.Text = "کد مشتری "
                    Form1.Label339.Text = "نام"
                    Form1.Label331.Text = "0"
                    Form1.PictureBox34.Image = My.Resources.khamoosh
                    Form1.Button34.Text = "شروع"
                    Form1.Label338.Text = "00:00:00"
                    Form1.onof(27) = 0
                    Form1.hour(27) = 0
                    Form1.minute(27) = 0
                    Form1.second(27) = 0
                    Form1.khadamatv(27) = 0
                    Form1.GroupBox34.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 28
                    Form1.Label330.Text = "کد مشتری "
                    Form1.Label329.Text = "نام"
                    Form1.Label321.Text = "0"
                    Form1.PictureBox33.Image = My.Resources.khamoosh
                    Form1.Button33.Text = "شروع"
                    Form1.Label328.Text = "00:00:00"
                    Form1.onof(28) = 0
                    Form1.hour(28) = 0
                    Form1.minute(28) = 0
                    Form1.second(28) = 0
                    Form1.khadamatv(28) = 0
                    Form1.GroupBox33.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 29
                    Form1.Label320.Text = "کد مشتری "
                    Form1.Label319.Text = "نام"
                    Form1.Label311.Text = "0"
                    Form1.PictureBox32.Image = My.Resources.khamoosh
                    Form1.Button32.Text = "شروع"
                    Form1.Label318.Text = "00:00:00"
                    Form1.onof(29) = 0
                    Form1.hour(29) = 0
                    Form1.minute(29) = 0
                    Form1.second(29) = 0
                    Form1.khadamatv(29) = 0
                    Form1.GroupBox32.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 30
                    Form1.Label310.Text = "کد مشتری "
                    Form1.Label309.Text = "نام"
                    Form1.Label301.Text = "0"
                    Form1.PictureBox31.Image = My.Resources.khamoosh
                    Form1.Button31.Text = "شروع"
                    Form1.Label308.Text = "00:00:00"
                    Form1.onof(30) = 0
                    Form1.hour(30) = 0
                    Form1.minute(30) = 0
                    Form1.second(30) = 0
                    Form1.khadamatv(30) = 0
                    Form1.GroupBox31.BackgroundImage = My.Resources.non
                    Me.Close()

                ' Stations 31 to 36 continue that descent, from 30 down to 25, so station 36 ends
                ' on PictureBox25, Button25 and GroupBox25.
                Case 31
                    Form1.Label300.Text = "کد مشتری "
                    Form1.Label299.Text = "نام"
                    Form1.Label291.Text = "0"
                    Form1.PictureBox30.Image = My.Resources.khamoosh
                    Form1.Button30.Text = "شروع"
                    Form1.Label298.Text = "00:00:00"
                    Form1.onof(31) = 0
                    Form1.hour(31) = 0
                    Form1.minute(31) = 0
                    Form1.second(31) = 0
                    Form1.khadamatv(31) = 0
                    Form1.GroupBox30.BackgroundImage = My.Resources.non
                    Me.Close()

                ' From station 32 onward the label numbers no longer step by a fixed amount as
                ' they do for stations 1 to 31. Each label here must be checked against Form1's
                ' layout by hand.
                Case 32
                    Form1.Label290.Text = "کد مشتری "
                    Form1.Label289.Text = "نام"
                    Form1.Label247.Text = "0"
                    Form1.PictureBox29.Image = My.Resources.khamoosh
                    Form1.Button29.Text = "شروع"
                    Form1.Label285.Text = "00:00:00"
                    Form1.onof(32) = 0
                    Form1.hour(32) = 0
                    Form1.minute(32) = 0
                    Form1.second(32) = 0
                    Form1.khadamatv(32) = 0
                    Form1.GroupBox29.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 33
                    Form1.Label237.Text = "کد مشتری "
                    Form1.Label235.Text = "نام"
                    Form1.Label187.Text = "0"
                    Form1.PictureBox28.Image = My.Resources.khamoosh
                    Form1.Button28.Text = "شروع"
                    Form1.Label225.Text = "00:00:00"
                    Form1.onof(33) = 0
                    Form1.hour(33) = 0
                    Form1.minute(33) = 0
                    Form1.second(33) = 0
                    Form1.khadamatv(33) = 0
                    Form1.GroupBox28.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 34
                    Form1.Label177.Text = "کد مشتری "
                    Form1.Label175.Text = "نام"
                    Form1.Label127.Text = "0"
                    Form1.PictureBox27.Image = My.Resources.khamoosh
                    Form1.Button27.Text = "شروع"
                    Form1.Label165.Text = "00:00:00"
                    Form1.onof(34) = 0
                    Form1.hour(34) = 0
                    Form1.minute(34) = 0
                    Form1.second(34) = 0
                    Form1.khadamatv(34) = 0
                    Form1.GroupBox27.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 35
                    Form1.Label117.Text = "کد مشتری "
                    Form1.Label115.Text = "نام"
                    Form1.Label67.Text = "0"
                    Form1.PictureBox26.Image = My.Resources.khamoosh
                    Form1.Button26.Text = "شروع"
                    Form1.Label105.Text = "00:00:00"
                    Form1.onof(35) = 0
                    Form1.hour(35) = 0
                    Form1.minute(35) = 0
                    Form1.second(35) = 0
                    Form1.khadamatv(35) = 0
                    Form1.GroupBox26.BackgroundImage = My.Resources.non
                    Me.Close()

                Case 36
                    Form1.Label57.Text = "کد مشتری "
                    Form1.Label55.Text = "نام"
                    Form1.Label4.Text = "0"
                    Form1.PictureBox25.Image = My.Resources.khamoosh
                    Form1.Button25.Text = "شروع"
                    Form1.Label45.Text = "00:00:00"
                    Form1.onof(36) = 0
                    Form1.hour(36) = 0
                    Form1.minute(36) = 0
                    Form1.second(36) = 0
                    Form1.khadamatv(36) = 0
                    Form1.GroupBox25.BackgroundImage = My.Resources.non
                    Me.Close()
            End Select

            ' Val reads the label's leading number, and the Double result is turned back into text
            ' on assignment. A caption of "5" becomes "4", and a blank caption gives 0 and so
            ' becomes "-1".
            Form1.Label421.Text = Val(Form1.Label421.Text) - 1
            ' The temp file is named after the station number alone, so station 7 uses
            ' MyDocuments\Game Club\temp\7.tmp. The existence check keeps DeleteFile from being
            ' called on a path with no file, so a station without a temp file still closes
            ' normally.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\temp\" & Form1.stationnumber.ToString & ".tmp") Then
                ' Only this station's temp file is removed. Temp files for the other stations stay
                ' in place.
                My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\temp\" & Form1.stationnumber.ToString & ".tmp")
            End If
            ' Form1 is switched back on here. This runs after Me.Close for a matched station, so
            ' the main form is usable again once the dialog is gone.
            Form1.Enabled = True
            ' The jabeja entry is zeroed after the temp file is handled and after Form1 is
            ' enabled, using the same station number as every step above.
            Form1.jabeja(Form1.stationnumber) = 0
            ' medit is not qualified with Form1. It refers to a member visible from this form, not
            ' to the Form1 arrays, and it is reset to 0 as the last step of every confirmed close.
            medit = 0
        End If
    End Sub
End Class
