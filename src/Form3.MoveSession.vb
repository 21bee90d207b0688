' Moves a running console session to another station. After a yes/no confirmation it reads the
' target station number and stores this form's Label13 value in Form1.jabeja at that index. It
' then resets the per-station state on Form1 for the station still held in Form1.stationnumber:
' the panel's captions, picture, button text, timer display and background, plus the onof, hour,
' minute, second and khadamatv slots at the same index. Next it decrements the count in
' Form1.Label421, deletes that station's temp file, re-enables Form1 and clears its khadamatvinf
' entry. Only after all of that does it switch Form1.stationnumber to the target, and it shows
' Form2 when the target's onof flag is 0. All of this state lives on Form1's default instance, so
' every source-side step must run before stationnumber is reassigned.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The whole move runs in one pass of this handler. Declining the confirmation returns without
    ''' changing any Form1 value.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' MessageBox.Show blocks until the user answers. Only the Yes result enters the block, so
        ' No or closing the box leaves all station state as it was.
        If MessageBox.Show("آیا به جا به جایی کنسول کاربر اطمینان دارید ؟", "توجه", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            ' Val parses leading numeric text and returns 0 when there is none, so "12" and
            ' "12abc" both give 12, and accepting the default "0" gives 0. Val's Double result is
            ' narrowed to Integer on assignment.
            Dim number As Integer = Val(InputBox("شماره کنسولی که حساب به آن منتقل میشود را وارد نمایید", "جا به جایی کاربر", "0"))
            ' A number that names no station, or a station in use other than this one, leaves
            ' every station as it was.
            If number < 1 OrElse number > UBound(Form1.jabeja) Then Exit Sub
            If number <> Form1.stationnumber AndAlso Form1.onof(number) <> 0 Then Exit Sub

            ' Me.Label13 here is this form's own label, not the Form1.Label13 reset under Case 2.
            ' Its numeric value is written into Form1.jabeja at the target index before any source
            ' state is reset.
            Form1.jabeja(number) = Val(Label13.Text)


            ' The switch uses the source station, which Form1.stationnumber still holds at this
            ' point. There is no Case Else, so a value outside 1 to 36 resets no panel, while the
            ' counter, file and switch steps after End Select still run.
            Select Case Form1.stationnumber


                ' Each case does the same reset for one station panel. The two identity captions
                ' get their placeholder text back, the counter label becomes the string "0", the
                ' picture becomes My.Resources.khamoosh, the button caption returns to its idle
                ' text and the timer label becomes 00:00:00.
                Case 1
                    Form1.Label1.Text = "کد مشتری "
                    Form1.Label2.Text = "نام"
                    Form1.Label39.Text = "0"
                    Form1.PictureBox1.Image = My.Resources.khamoosh
                    Form1.Button1.Text = "شروع"
                    Form1.Label3.Text = "00:00:00"

                    ' The array index matches the case value. Zeroing onof here is the same flag
                    ' the test after End Select reads, which is why choosing the source station
                    ' itself as the target passes that test.
                    Form1.onof(1) = 0
                    Form1.hour(1) = 0
                    Form1.minute(1) = 0
                    Form1.second(1) = 0
                    Form1.khadamatv(1) = 0
                    ' Setting the group box background to My.Resources.non finishes the visual
                    ' reset for station 1.
                    Form1.GroupBox1.BackgroundImage = My.Resources.non
                    ' Close does not leave the handler. Execution continues past End Select into
                    ' the counter, file and station-switch steps, which still read Form1 values.
                    Me.Close()


                ' Form1.Label13, reset here, is a Form1 control and is distinct from this form's
                ' Label13 read before the switch.
                Case 2
                    Form1.Label24.Text = "کد مشتری "
                    Form1.Label23.Text = "نام"
                    Form1.Label13.Text = "0"
                    Form1.PictureBox2.Image = My.Resources.khamoosh
                    Form1.Button2.Text = "شروع"
                    Form1.Label22.Text = "00:00:00"

                    ' Hour, minute and second go to 0 together, matching the 00:00:00 written to
                    ' Label22 just above.
                    Form1.onof(2) = 0
                    Form1.hour(2) = 0
                    Form1.minute(2) = 0
                    Form1.second(2) = 0
                    Form1.khadamatv(2) = 0
                    Form1.GroupBox2.BackgroundImage = My.Resources.non
                    Me.Close()

                ' Stations 1 to 6 pair Button, PictureBox and GroupBox numbers directly with the
                ' station. From station 2 on, the label numbers rise by 12 per station, for
                ' example 24, 23, 13 and 22 for station 2 and 36, 35, 25 and 34 here.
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


                ' From station 7 the button numbers run backwards, as 19 minus the station, so
                ' station 7 uses Button12 and station 12 uses Button7. PictureBox and GroupBox
                ' numbers still equal the station, so each case's controls must be kept exactly as
                ' listed rather than derived from the case value.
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

                ' Station 9 uses Button10 (19 - 9) with PictureBox9 and GroupBox9. The onof, hour,
                ' minute, second and khadamatv indexes still equal the station number.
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
                ' Station 10 pairs Button9 with PictureBox10 and GroupBox10, following the
                ' reversed button order that starts at station 7.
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

                ' Stations 13 to 18 keep PictureBox numbers equal to the station but reverse
                ' buttons and group boxes as 31 minus the station. Station 13 therefore uses
                ' Button18 and GroupBox18, and station 18 uses Button13 and GroupBox13.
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


                ' Station 15 uses Button16 and GroupBox16 (31 - 15) together with PictureBox15.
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

                ' Stations 19 to 24 repeat that pattern with 43 minus the station. Station 19 uses
                ' Button24 and GroupBox24 with PictureBox19, and station 24 uses Button19 and
                ' GroupBox19 with PictureBox24.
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

                ' Station 21 uses Button22 and GroupBox22 (43 - 21) with PictureBox21.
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


                ' Stations 25 to 36 reverse all three control kinds as 61 minus the station.
                ' Station 25 uses PictureBox36, Button36 and GroupBox36, and station 36 uses the
                ' 25-numbered controls. Through station 31 the label numbers fall by 10 per
                ' station.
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

                ' Station 26 maps to PictureBox35, Button35 and GroupBox35 (61 - 26 = 35), while
                ' its state arrays still use index 26.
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
                ' Station 29 maps to the 32-numbered controls, since 61 - 29 = 32.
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
                ' From station 32 on, the label numbers no longer follow the step of 10 used by
                ' stations 25 to 31. Each label must be matched to its panel from the case itself.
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
                ' Station 35 maps to PictureBox26, Button26 and GroupBox26 (61 - 35 = 26), and its
                ' counter label is Label67.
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
                ' Station 36 is the last value handled. Its counter label is Label4, and its
                ' picture, button and group box are the 25-numbered ones.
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

            ' Label421 holds a count as text. Val reads it and the result is written back as text,
            ' so "5" becomes "4" and a non-numeric caption reads as 0 and becomes "-1". This runs
            ' once per confirmed move, whichever case matched.
            Form1.Label421.Text = Val(Form1.Label421.Text) - 1

            ' The path is built from the source station, so this must run before
            ' Form1.stationnumber is reassigned below. For station 7 it is MyDocuments\Game
            ' Club\temp\7.tmp. My.Computer.FileSystem.DeleteFile throws FileNotFoundException when
            ' the file is absent, and the steps after it then do not run.
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\temp\" & Form1.stationnumber.ToString & ".tmp")


            ' Form1 is re-enabled whether or not a station is opened afterwards, so the main
            ' window accepts input again once this form has closed.
            Form1.Enabled = True

            ' medit is reset to 0 on every confirmed move, independent of whether the target
            ' station turns out to be free.
            medit = 0
            ' This still indexes the source, because stationnumber has not changed yet. Clearing
            ' it after the switch below would clear the target's entry instead.
            Form1.khadamatvinf(Form1.stationnumber) = ""

            ' This reads the target's flag. A value of 0 also holds when the target is the source
            ' itself, since the matching case just set that flag to 0.
            If Form1.onof(number) = 0 Then
                ' The switch happens only after every source-side reset, so anything that reads
                ' Form1.stationnumber from this point on works on the target station.
                Form1.stationnumber = number
                ' Show is modeless, so this handler returns at once instead of waiting for Form2
                ' to close.
                Form2.Show()
            End If



        End If
    End Sub
End Class
