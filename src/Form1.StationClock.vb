' Counts play time for 36 consoles and tables on each timer tick and, once a day, writes an HTML
' cash and usage report to disk and launches a separate sender process. One handler walks the
' devices in order 1 to 36, and each goes through the same steps: advance seconds, carry into
' minutes and hours, show the total on that device's label, and compare the elapsed minutes with
' its preset alert. Device state sits in parallel arrays indexed by device number (onof, second,
' minute, hour, alert). This handler advances them but never starts or clears a session, and alert
' is the only one it writes outside the counters. The report block runs last, so its early Exit
' Sub never skips a device update.
Imports System.Net.NetworkInformation
Imports System.Security.AccessControl
Imports System.Runtime.InteropServices

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each tick counts as exactly one second for every running device, so elapsed time is only as
    ''' accurate as the tick rate. The 36 device blocks are independent copies of one pattern; a
    ''' change to the counting or alert logic has to be made in every block, and each block must
    ''' keep its own label.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        '========================================================================================================
        '===========                  بروز رسانی زمانی دستگاه های کنسول و تنظیم هشدار           ================
        '========================================================================================================
        If onof(1) = 1 Then

            ' second(1) is incremented before any rollover test, so the displayed value is never
            ' 60.
            second(1) = second(1) + 1
            ' The carry tests for exactly 60, so a seconds value stored at 61 or higher would keep
            ' climbing without carrying into minutes.
            If second(1) = 60 Then
                second(1) = 0
                minute(1) = minute(1) + 1
            End If
            ' This test sits after the seconds carry in the same tick, so both carries can happen
            ' at once: 0:59:59 becomes second 60 → 0 and minute 60 → 0, giving hour 1, minute 0,
            ' second 0 in one tick.
            If minute(1) = 60 Then
                minute(1) = 0
                hour(1) = hour(1) + 1
            End If
            ' The numbers are not zero-padded, so 1 hour, 5 minutes and 3 seconds show as "1 : 5 :
            ' 3".
            Label9.Text = hour(1).ToString & " : " & minute(1).ToString & " : " & second(1).ToString
            ' alert(1) is a total in minutes, compared with hours times 60 plus minutes. For
            ' example, alert(1) = 90 matches at hour 1, minute 30, because 1 * 60 + 30 = 90. The
            ' test is an equality, so an alert set to a total that has already passed stays armed
            ' and never fires.
            If alert(1) = (minute(1) + (hour(1) * 60)) Then

                ' The list line shows the device number and the alert's minute total; entries pile
                ' up in Form9's list and are never removed here.
                Form9.ListBox1.Items.Add("دستگاه شماره 1 ---- " & alert(1) & " دقیقه  ")
                ' Selecting the last item scrolls the list so the newest alert is visible.
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                ' The equality above stays true for all 60 ticks of the matching minute, so
                ' setting -1 disarms the alert after the first one and stops it being added again
                ' each second. A new alert needs a fresh minute total stored in alert(1).
                alert(1) = -1
                ' The sound file name comes from dr plus ".wav" in the program folder.
                ' My.Computer.Audio.Play plays in the background by default, so the tick does not
                ' wait for the sound to finish.
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                ' Form9 is the default form instance, so repeated alerts reuse one window; Show on
                ' an open window leaves its list as it is.
                Form9.Show()

            End If

        End If


        ' Device 2 repeats device 1's steps on its own array slots, so a running or stopped state
        ' here has no effect on other devices.
        If onof(2) = 1 Then


            second(2) = second(2) + 1
            ' As with device 1, the carry fires only on exactly 60 seconds.
            If second(2) = 60 Then
                second(2) = 0
                minute(2) = minute(2) + 1
            End If
            If minute(2) = 60 Then
                minute(2) = 0
                ' Hours are never carried or capped, so a session left running past 24 hours just
                ' shows a larger hour count.
                hour(2) = hour(2) + 1
            End If
            ' Devices 1 to 6 use labels 9, 16, 28, 40, 52 and 64 in that order; a device's label
            ' must be looked up block by block because the numbers do not follow one step.
            Label16.Text = hour(2).ToString & " : " & minute(2).ToString & " : " & second(2).ToString

            ' Because the alert is matched in whole minutes and checked after the counters move,
            ' an alert of 0 can match only on a tick where hour and minute are both still 0, that
            ' is, during the first minute of a session.
            If alert(2) = (minute(2) + (hour(2) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 2 ---- " & alert(2) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(2) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If
        ' Device 3 follows the same pattern and shows its time on Label28.
        If onof(3) = 1 Then

            second(3) = second(3) + 1
            If second(3) = 60 Then
                second(3) = 0
                minute(3) = minute(3) + 1
            End If
            If minute(3) = 60 Then
                minute(3) = 0
                hour(3) = hour(3) + 1
            End If
            ' The display text is rebuilt in full on every tick, even when only the seconds
            ' changed.
            Label28.Text = hour(3).ToString & " : " & minute(3).ToString & " : " & second(3).ToString

            If alert(3) = (minute(3) + (hour(3) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 3 ---- " & alert(3) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(3) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 4 follows the same pattern and shows its time on Label40.
        If onof(4) = 1 Then

            second(4) = second(4) + 1
            If second(4) = 60 Then
                second(4) = 0
                minute(4) = minute(4) + 1
            End If
            If minute(4) = 60 Then
                minute(4) = 0
                hour(4) = hour(4) + 1
            End If
            Label40.Text = hour(4).ToString & " : " & minute(4).ToString & " : " & second(4).ToString

            ' When several devices reach their alerts in the same tick, each adds its own line and
            ' plays the sound in device order, and the last device's line ends up selected.
            If alert(4) = (minute(4) + (hour(4) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 4 ---- " & alert(4) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(4) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 5 follows the same pattern and shows its time on Label52.
        If onof(5) = 1 Then

            second(5) = second(5) + 1
            If second(5) = 60 Then
                second(5) = 0
                minute(5) = minute(5) + 1
            End If
            If minute(5) = 60 Then
                minute(5) = 0
                hour(5) = hour(5) + 1
            End If
            Label52.Text = hour(5).ToString & " : " & minute(5).ToString & " : " & second(5).ToString

            If alert(5) = (minute(5) + (hour(5) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 5 ---- " & alert(5) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(5) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 6 follows the same pattern and shows its time on Label64.
        If onof(6) = 1 Then

            second(6) = second(6) + 1
            If second(6) = 60 Then
                second(6) = 0
                minute(6) = minute(6) + 1
            End If
            If minute(6) = 60 Then
                minute(6) = 0
                hour(6) = hour(6) + 1
            End If
            Label64.Text = hour(6).ToString & " : " & minute(6).ToString & " : " & second(6).ToString

            If alert(6) = (minute(6) + (hour(6) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 6 ---- " & alert(6) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(6) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If
        ' Devices 7 to 12 use labels that count down by 12: 136, 124, 112, 100, 88 and 76.
        If onof(7) = 1 Then

            second(7) = second(7) + 1
            If second(7) = 60 Then
                second(7) = 0
                minute(7) = minute(7) + 1
            End If
            If minute(7) = 60 Then
                minute(7) = 0
                hour(7) = hour(7) + 1
            End If
            Label136.Text = hour(7).ToString & " : " & minute(7).ToString & " : " & second(7).ToString

            ' For device 7, an alert of 45 fires on the first tick where hour(7) is 0 and
            ' minute(7) is 45, which is the tick where the seconds carry from 59 to 0.
            If alert(7) = (minute(7) + (hour(7) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 7 ---- " & alert(7) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(7) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 8 follows the same pattern and shows its time on Label124.
        If onof(8) = 1 Then

            second(8) = second(8) + 1
            If second(8) = 60 Then
                second(8) = 0
                minute(8) = minute(8) + 1
            End If
            If minute(8) = 60 Then
                minute(8) = 0
                hour(8) = hour(8) + 1
            End If
            Label124.Text = hour(8).ToString & " : " & minute(8).ToString & " : " & second(8).ToString

            If alert(8) = (minute(8) + (hour(8) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 8 ---- " & alert(8) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(8) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 9 follows the same pattern and shows its time on Label112.
        If onof(9) = 1 Then

            second(9) = second(9) + 1
            If second(9) = 60 Then
                second(9) = 0
                minute(9) = minute(9) + 1
            End If
            If minute(9) = 60 Then
                minute(9) = 0
                hour(9) = hour(9) + 1
            End If
            Label112.Text = hour(9).ToString & " : " & minute(9).ToString & " : " & second(9).ToString

            If alert(9) = (minute(9) + (hour(9) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 9 ---- " & alert(9) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(9) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 10 follows the same pattern and shows its time on Label100.
        If onof(10) = 1 Then

            second(10) = second(10) + 1
            If second(10) = 60 Then
                second(10) = 0
                minute(10) = minute(10) + 1
            End If
            If minute(10) = 60 Then
                minute(10) = 0
                hour(10) = hour(10) + 1
            End If
            Label100.Text = hour(10).ToString & " : " & minute(10).ToString & " : " & second(10).ToString

            If alert(10) = (minute(10) + (hour(10) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 10 ---- " & alert(10) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(10) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 11 follows the same pattern and shows its time on Label88.
        If onof(11) = 1 Then

            second(11) = second(11) + 1
            If second(11) = 60 Then
                second(11) = 0
                minute(11) = minute(11) + 1
            End If
            If minute(11) = 60 Then
                minute(11) = 0
                hour(11) = hour(11) + 1
            End If
            Label88.Text = hour(11).ToString & " : " & minute(11).ToString & " : " & second(11).ToString

            If alert(11) = (minute(11) + (hour(11) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 11 ---- " & alert(11) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(11) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If

        ' Device 12 follows the same pattern and shows its time on Label76.
        If onof(12) = 1 Then

            second(12) = second(12) + 1
            If second(12) = 60 Then
                second(12) = 0
                minute(12) = minute(12) + 1
            End If
            If minute(12) = 60 Then
                minute(12) = 0
                hour(12) = hour(12) + 1
            End If
            Label76.Text = hour(12).ToString & " : " & minute(12).ToString & " : " & second(12).ToString
            If alert(12) = (minute(12) + (hour(12) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 12 ---- " & alert(12) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(12) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If

        ' Devices 13 to 18 use labels that count down by 12: 208, 196, 184, 172, 160 and 148.
        If onof(13) = 1 Then

            second(13) = second(13) + 1
            If second(13) = 60 Then
                second(13) = 0
                minute(13) = minute(13) + 1
            End If
            If minute(13) = 60 Then
                minute(13) = 0
                hour(13) = hour(13) + 1
            End If
            Label208.Text = hour(13).ToString & " : " & minute(13).ToString & " : " & second(13).ToString

            If alert(13) = (minute(13) + (hour(13) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 13 ---- " & alert(13) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(13) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 14 follows the same pattern and shows its time on Label196.
        If onof(14) = 1 Then

            second(14) = second(14) + 1
            If second(14) = 60 Then
                second(14) = 0
                minute(14) = minute(14) + 1
            End If
            If minute(14) = 60 Then
                minute(14) = 0
                hour(14) = hour(14) + 1
            End If
            Label196.Text = hour(14).ToString & " : " & minute(14).ToString & " : " & second(14).ToString

            If alert(14) = (minute(14) + (hour(14) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 14 ---- " & alert(14) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(14) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 15 follows the same pattern and shows its time on Label184.
        If onof(15) = 1 Then

            second(15) = second(15) + 1
            If second(15) = 60 Then
                second(15) = 0
                minute(15) = minute(15) + 1
            End If
            If minute(15) = 60 Then
                minute(15) = 0
                hour(15) = hour(15) + 1
            End If
            Label184.Text = hour(15).ToString & " : " & minute(15).ToString & " : " & second(15).ToString

            If alert(15) = (minute(15) + (hour(15) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 15 ---- " & alert(15) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(15) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 16 follows the same pattern and shows its time on Label172.
        If onof(16) = 1 Then

            second(16) = second(16) + 1
            If second(16) = 60 Then
                second(16) = 0
                minute(16) = minute(16) + 1
            End If
            If minute(16) = 60 Then
                minute(16) = 0
                hour(16) = hour(16) + 1
            End If
            Label172.Text = hour(16).ToString & " : " & minute(16).ToString & " : " & second(16).ToString

            If alert(16) = (minute(16) + (hour(16) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 16 ---- " & alert(16) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(16) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If


        ' Device 17 follows the same pattern and shows its time on Label160.
        If onof(17) = 1 Then

            second(17) = second(17) + 1
            If second(17) = 60 Then
                second(17) = 0
                minute(17) = minute(17) + 1
            End If
            If minute(17) = 60 Then
                minute(17) = 0
                hour(17) = hour(17) + 1
            End If
            Label160.Text = hour(17).ToString & " : " & minute(17).ToString & " : " & second(17).ToString

            If alert(17) = (minute(17) + (hour(17) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 17 ---- " & alert(17) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(17) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If

        ' Device 18 follows the same pattern and shows its time on Label148.
        If onof(18) = 1 Then

            second(18) = second(18) + 1
            If second(18) = 60 Then
                second(18) = 0
                minute(18) = minute(18) + 1
            End If
            If minute(18) = 60 Then
                minute(18) = 0
                hour(18) = hour(18) + 1
            End If
            Label148.Text = hour(18).ToString & " : " & minute(18).ToString & " : " & second(18).ToString

            If alert(18) = (minute(18) + (hour(18) * 60)) Then

                ' The list text for device 18 has two spaces after the number, unlike the other
                ' devices.
                Form9.ListBox1.Items.Add("دستگاه شماره 18  ---- " & alert(18) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(18) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If
        ' Devices 19 to 24 use labels that count down by 12: 280, 268, 256, 244, 232 and 220.
        If onof(19) = 1 Then

            second(19) = second(19) + 1
            If second(19) = 60 Then
                second(19) = 0
                minute(19) = minute(19) + 1
            End If
            If minute(19) = 60 Then
                minute(19) = 0
                hour(19) = hour(19) + 1
            End If
            Label280.Text = hour(19).ToString & " : " & minute(19).ToString & " : " & second(19).ToString

            If alert(19) = (minute(19) + (hour(19) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 19 ---- " & alert(19) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(19) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 20 follows the same pattern and shows its time on Label268.
        If onof(20) = 1 Then

            second(20) = second(20) + 1
            If second(20) = 60 Then
                second(20) = 0
                minute(20) = minute(20) + 1
            End If
            If minute(20) = 60 Then
                minute(20) = 0
                hour(20) = hour(20) + 1
            End If
            Label268.Text = hour(20).ToString & " : " & minute(20).ToString & " : " & second(20).ToString

            If alert(20) = (minute(20) + (hour(20) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 20 ---- " & alert(20) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(20) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If
        ' Device 21 follows the same pattern and shows its time on Label256.
        If onof(21) = 1 Then

            second(21) = second(21) + 1
            If second(21) = 60 Then
                second(21) = 0
                minute(21) = minute(21) + 1
            End If
            If minute(21) = 60 Then
                minute(21) = 0
                hour(21) = hour(21) + 1
            End If
            Label256.Text = hour(21).ToString & " : " & minute(21).ToString & " : " & second(21).ToString

            If alert(21) = (minute(21) + (hour(21) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 21 ---- " & alert(21) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(21) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If

        ' Device 22 follows the same pattern and shows its time on Label244.
        If onof(22) = 1 Then

            second(22) = second(22) + 1
            If second(22) = 60 Then
                second(22) = 0
                minute(22) = minute(22) + 1
            End If
            If minute(22) = 60 Then
                minute(22) = 0
                hour(22) = hour(22) + 1
            End If
            Label244.Text = hour(22).ToString & " : " & minute(22).ToString & " : " & second(22).ToString

            If alert(22) = (minute(22) + (hour(22) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 22 ---- " & alert(22) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(22) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If


        ' Device 23 follows the same pattern and shows its time on Label232.
        If onof(23) = 1 Then

            second(23) = second(23) + 1
            If second(23) = 60 Then
                second(23) = 0
                minute(23) = minute(23) + 1
            End If
            If minute(23) = 60 Then
                minute(23) = 0
                hour(23) = hour(23) + 1
            End If
            Label232.Text = hour(23).ToString & " : " & minute(23).ToString & " : " & second(23).ToString

            If alert(23) = (minute(23) + (hour(23) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 23 ---- " & alert(23) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(23) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If

        ' Device 24 follows the same pattern and shows its time on Label220.
        If onof(24) = 1 Then

            second(24) = second(24) + 1
            If second(24) = 60 Then
                second(24) = 0
                minute(24) = minute(24) + 1
            End If
            If minute(24) = 60 Then
                minute(24) = 0
                hour(24) = hour(24) + 1
            End If
            Label220.Text = hour(24).ToString & " : " & minute(24).ToString & " : " & second(24).ToString

            If alert(24) = (minute(24) + (hour(24) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 24 ---- " & alert(24) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(24) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If


        ' Devices 25 to 31 use labels that count down by 10: 354, 344, 334, 324, 314, 304 and 294.
        If onof(25) = 1 Then

            second(25) = second(25) + 1
            If second(25) = 60 Then
                second(25) = 0
                minute(25) = minute(25) + 1
            End If
            If minute(25) = 60 Then
                minute(25) = 0
                hour(25) = hour(25) + 1
            End If
            Label354.Text = hour(25).ToString & " : " & minute(25).ToString & " : " & second(25).ToString

            If alert(25) = (minute(25) + (hour(25) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 25 ---- " & alert(25) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(25) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If


        ' Device 26 follows the same pattern and shows its time on Label344.
        If onof(26) = 1 Then

            second(26) = second(26) + 1
            If second(26) = 60 Then
                second(26) = 0
                minute(26) = minute(26) + 1
            End If
            If minute(26) = 60 Then
                minute(26) = 0
                hour(26) = hour(26) + 1
            End If
            Label344.Text = hour(26).ToString & " : " & minute(26).ToString & " : " & second(26).ToString

            If alert(26) = (minute(26) + (hour(26) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 26 ---- " & alert(26) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(26) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If


        ' Device 27 follows the same pattern and shows its time on Label334.
        If onof(27) = 1 Then

            second(27) = second(27) + 1
            If second(27) = 60 Then
                second(27) = 0
                minute(27) = minute(27) + 1
            End If
            If minute(27) = 60 Then
                minute(27) = 0
                hour(27) = hour(27) + 1
            End If
            Label334.Text = hour(27).ToString & " : " & minute(27).ToString & " : " & second(27).ToString

            If alert(27) = (minute(27) + (hour(27) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 27 ---- " & alert(27) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(27) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If
        ' Device 28 follows the same pattern and shows its time on Label324.
        If onof(28) = 1 Then

            second(28) = second(28) + 1
            If second(28) = 60 Then
                second(28) = 0
                minute(28) = minute(28) + 1
            End If
            If minute(28) = 60 Then
                minute(28) = 0
                hour(28) = hour(28) + 1
            End If
            Label324.Text = hour(28).ToString & " : " & minute(28).ToString & " : " & second(28).ToString

            If alert(28) = (minute(28) + (hour(28) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 28 ---- " & alert(28) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(28) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If

        ' Device 29 follows the same pattern and shows its time on Label314.
        If onof(29) = 1 Then

            second(29) = second(29) + 1
            If second(29) = 60 Then
                second(29) = 0
                minute(29) = minute(29) + 1
            End If
            If minute(29) = 60 Then
                minute(29) = 0
                hour(29) = hour(29) + 1
            End If
            Label314.Text = hour(29).ToString & " : " & minute(29).ToString & " : " & second(29).ToString

            If alert(29) = (minute(29) + (hour(29) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 29 ---- " & alert(29) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(29) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If

        ' Device 30 follows the same pattern and shows its time on Label304.
        If onof(30) = 1 Then

            second(30) = second(30) + 1
            If second(30) = 60 Then
                second(30) = 0
                minute(30) = minute(30) + 1
            End If
            If minute(30) = 60 Then
                minute(30) = 0
                hour(30) = hour(30) + 1
            End If
            Label304.Text = hour(30).ToString & " : " & minute(30).ToString & " : " & second(30).ToString

            If alert(30) = (minute(30) + (hour(30) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 30 ---- " & alert(30) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(30) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If
        ' Device 31 follows the same pattern and shows its time on Label294.
        If onof(31) = 1 Then

            second(31) = second(31) + 1
            If second(31) = 60 Then
                second(31) = 0
                minute(31) = minute(31) + 1
            End If
            If minute(31) = 60 Then
                minute(31) = 0
                hour(31) = hour(31) + 1
            End If
            Label294.Text = hour(31).ToString & " : " & minute(31).ToString & " : " & second(31).ToString

            If alert(31) = (minute(31) + (hour(31) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 31 ---- " & alert(31) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(31) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If

        ' Devices 32 to 36 use labels 261, 201, 141, 81 and 21, which step down by 60.
        If onof(32) = 1 Then

            second(32) = second(32) + 1
            If second(32) = 60 Then
                second(32) = 0
                minute(32) = minute(32) + 1
            End If
            If minute(32) = 60 Then
                minute(32) = 0
                hour(32) = hour(32) + 1
            End If
            Label261.Text = hour(32).ToString & " : " & minute(32).ToString & " : " & second(32).ToString

            If alert(32) = (minute(32) + (hour(32) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 32 ---- " & alert(32) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(32) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If

        ' Device 33 follows the same pattern and shows its time on Label201.
        If onof(33) = 1 Then

            second(33) = second(33) + 1
            If second(33) = 60 Then
                second(33) = 0
                minute(33) = minute(33) + 1
            End If
            If minute(33) = 60 Then
                minute(33) = 0
                hour(33) = hour(33) + 1
            End If
            Label201.Text = hour(33).ToString & " : " & minute(33).ToString & " : " & second(33).ToString

            If alert(33) = (minute(33) + (hour(33) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 33 ---- " & alert(33) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(33) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If

        ' Device 34 follows the same pattern and shows its time on Label141.
        If onof(34) = 1 Then

            second(34) = second(34) + 1
            If second(34) = 60 Then
                second(34) = 0
                minute(34) = minute(34) + 1
            End If
            If minute(34) = 60 Then
                minute(34) = 0
                hour(34) = hour(34) + 1
            End If
            Label141.Text = hour(34).ToString & " : " & minute(34).ToString & " : " & second(34).ToString

            If alert(34) = (minute(34) + (hour(34) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 34 ---- " & alert(34) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(34) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If

        ' Device 35 follows the same pattern and shows its time on Label81.
        If onof(35) = 1 Then

            second(35) = second(35) + 1
            If second(35) = 60 Then
                second(35) = 0
                minute(35) = minute(35) + 1
            End If
            If minute(35) = 60 Then
                minute(35) = 0
                hour(35) = hour(35) + 1
            End If
            Label81.Text = hour(35).ToString & " : " & minute(35).ToString & " : " & second(35).ToString

            If alert(35) = (minute(35) + (hour(35) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 35 ---- " & alert(35) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(35) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If

        End If

        ' Device 36 is the last device block; everything after it is the daily report, so any new
        ' device block has to go above this point to avoid being skipped by the report's Exit Sub.
        If onof(36) = 1 Then

            second(36) = second(36) + 1
            If second(36) = 60 Then
                second(36) = 0
                minute(36) = minute(36) + 1
            End If
            If minute(36) = 60 Then
                minute(36) = 0
                hour(36) = hour(36) + 1
            End If
            Label21.Text = hour(36).ToString & " : " & minute(36).ToString & " : " & second(36).ToString

            If alert(36) = (minute(36) + (hour(36) * 60)) Then

                Form9.ListBox1.Items.Add("دستگاه شماره 36 ---- " & alert(36) & " دقیقه  ")
                Form9.ListBox1.SelectedIndex = Form9.ListBox1.Items.Count - 1
                alert(36) = -1
                My.Computer.Audio.Play(My.Application.Info.DirectoryPath & "\" & dr & ".wav")
                Form9.Show()

            End If
        End If

        ' The whole report is built only when lice holds exactly "ultim"; for any other value,
        ' onetimeemail is left as it is and nothing is written.
        If lice = "ultim" Then
            ' Both settings are stored as text: mailset(6) must be the exact string "True", and
            ' mailset(3) must read as 10 through Val. Val gives 0 for empty or non-numeric text,
            ' so a blank setting turns the report off.
            If mailset(6) = "True" And Val(mailset(3)) = 10 Then
                ' The hour and minute come from mailset(4) and mailset(5) through Val and are
                ' compared with the local clock. The condition holds for every tick in that
                ' minute, about 60 times, so the latch below is what limits the report to one run.
                If My.Computer.Clock.LocalTime.Hour = Val(mailset(4)) And My.Computer.Clock.LocalTime.Minute = Val(mailset(5)) Then
                    ' onetimeemail latches on the first matching tick, and the later ticks of the
                    ' same minute leave here. Because this comes after all the device blocks,
                    ' leaving early never stops the timers.
                    If onetimeemail = 1 Then Exit Sub
                    onetimeemail = 1
                    ' Any process already running under the sender's name is killed first, so only
                    ' the instance started at the end of this block is left running. The name is
                    ' matched without the ".exe" extension, as GetProcessesByName expects.
                    Dim myProcess() As Process
                    myProcess = Process.GetProcessesByName("GameClub SendMail")
                    For Each Process As Process In myProcess
                        Process.Kill()
                    Next
                    ' mailtext is a shared field, so it is cleared before each build; without this
                    ' the new report would be appended to the previous one.
                    mailtext = ""
                    ' The text of TextBox38 becomes the paragraph's dir attribute as written, with
                    ' no quotes added.
                    mailtext &= ("<p dir=" & TextBox38.Text & ">")

                    ' LocalTime.ToString uses the current culture's date and time format for the
                    ' report's "until" stamp.
                    mailtext &= ("<b>تا تاریخ و ساعت : " & My.Computer.Clock.LocalTime.ToString & "</b><br><br>")

                    ' The daily file name is built from year, month and day with no zero padding,
                    ' so month 3 and day 7 give a name ending "-3-7-naghd.cb". Any code that
                    ' writes these files has to build the name the same way.
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString _
                                           & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") Then


                        ' The cash file's full contents are inserted into the HTML as they are,
                        ' with no number parsing or escaping.
                        mailtext &= ("دریافت نقدی امروز : " & My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString _
                                                     & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-naghd.cb") & "<br>")
                    Else
                        ' A missing cash file for today is reported as 0 rather than skipped.
                        mailtext &= ("دریافت نقدی امروز : 0<br>")

                    End If

                    ' The second daily file uses the same date-based name with the "-hesab.cb"
                    ' suffix, and a missing file is likewise reported as 0.
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString _
                                           & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-hesab.cb") Then


                        mailtext &= ("بستانکاری امروز : " & My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString _
                                                     & "-" & My.Computer.Clock.LocalTime.Day.ToString & "-hesab.cb") & "<br>")

                    Else
                        mailtext &= ("بستانکاری امروز : 0<br>")

                    End If

                    mailtext &= ("------------------------------------------<br>")

                    mailtext &= ("<b>گزارش تفکیکی کارکرد کنسول ها : </b><br><br>")

                    ' consoles.cb has no existence check, so a missing file makes ReadAllText
                    ' throw, and fewer than 13 "~"-separated pieces makes the index reads below
                    ' throw. The result is stored in the shared consoles field.
                    consoles = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\consoles.cb").Split(New String() {"~"}, StringSplitOptions.None)
                    ' Piece 12 of the consoles file is shown as the start of the usage period, and
                    ' pieces 0 to 11 are the per-device figures.
                    mailtext &= ("از تاریخ و ساعت : " & consoles(12) & "<br><br>")
                    ' Pieces 0 to 7 are written under fixed captions in this order; changing the
                    ' file layout means changing these indexes together.
                    mailtext &= ("PS 3 : " & consoles(0) & "<br>")
                    mailtext &= ("PS 4 : " & consoles(1) & "<br>")
                    mailtext &= ("Xbox360 : " & consoles(2) & "<br>")
                    mailtext &= ("one : " & consoles(3) & "<br>")
                    mailtext &= ("بیلیارد : " & consoles(4) & "<br>")
                    mailtext &= ("فوتبال دستی : " & consoles(5) & "<br>")
                    mailtext &= ("پینگ پنگ : " & consoles(6) & "<br>")
                    mailtext &= ("VR : " & consoles(7) & "<br>")
                    ' The captions for pieces 8 to 11 come from customs(0) to customs(3), each
                    ' split on "~" with piece 11 taken as the caption. Each customs string
                    ' therefore needs at least 12 pieces, or the read throws.
                    mailtext &= (customs(0).Split(New String() {"~"}, StringSplitOptions.None)(11) & " : " & consoles(8) & "<br>")
                    mailtext &= (customs(1).Split(New String() {"~"}, StringSplitOptions.None)(11) & " : " & consoles(9) & "<br>")
                    mailtext &= (customs(2).Split(New String() {"~"}, StringSplitOptions.None)(11) & " : " & consoles(10) & "<br>")
                    ' Only the last custom line adds an extra break, which separates this section
                    ' from the next.
                    mailtext &= (customs(3).Split(New String() {"~"}, StringSplitOptions.None)(11) & " : " & consoles(11) & "<br><br>")

                    mailtext &= ("-----------------------------------------<br>")
                    mailtext &= ("<b>گزارش بوفه : </b><br><br>")
                    ' The buffet total is computed only when the log file exists; otherwise the
                    ' else branch reports 0.
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh-log.cb") Then

                        ' The log's records are separated by "~". The loop below stops one short
                        ' of the end, so the piece after the final "~" is never counted.
                        klog = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh-log.cb").Split(New String() {"~"}, StringSplitOptions.None)
                        For d003 = 0 To klog.Length - 2
                            ' Date.Today is turned into text by Visual Basic's date conversion,
                            ' which for a midnight date gives the date alone in the current
                            ' culture's format. Records containing that text are counted. The
                            ' amount is the part before the first "T", read with Val, so a record
                            ' starting "15000T" adds 15000 to kve.
                            If klog(d003).Contains(Date.Today) Then kve += Val(klog(d003).Split(New String() {"T"}, StringSplitOptions.None)(0))
                        Next
                        ' Str puts a leading space before non-negative numbers. kve is a shared
                        ' field, so it is cleared right after use to keep totals from carrying
                        ' into the next day's report.
                        mailtext &= ("فروش امروز بوفه : " & Str(kve) & "<br>")
                        kve = 0
                    Else
                        ' This branch adds an extra line break that the branch for an existing
                        ' file does not.
                        mailtext &= ("فروش امروز بوفه : 0<br><br>")
                    End If


                    mailtext &= ("-----------------------------------------<br>")
                    mailtext &= ("<b>گزارش تفکیکی فروش بوفه : </b><br><br>")

                    ' The per-item breakdown is skipped entirely when sell.cb is missing, leaving
                    ' only its heading.
                    If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb") Then


                        ' The creation time of sell.cb is reported as the start of the sales
                        ' period, so the period restarts only when that file is recreated.
                        mailtext &= ("از تاریخ و ساعت : " & My.Computer.FileSystem.GetFileInfo(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb").CreationTime.ToString & "<br><br>")
                        ' Sales records in sell.cb are separated by "*", and every piece,
                        ' including the last, is searched below.
                        gozaresh = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb").Split(New String() {"*"}, StringSplitOptions.None)
                        ' kala.cb is read with no existence check. Items are separated by "~", and
                        ' each item's name is the text before its first "-".
                        kvl = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\kala.cb").Split(New String() {"~"}, StringSplitOptions.None)
                        ' The outer loop stops one short of the end, so the piece after the final
                        ' "~" in kala.cb is not listed as an item.
                        For d003 = 0 To kvl.Length - 2
                            For d004 = 0 To gozaresh.Length - 1
                                ' A sale counts toward an item when the item name appears anywhere
                                ' in the record's text. For example, records "tea", "tea" and
                                ' "cake" give tea a count of 2 and cake a count of 1.
                                If gozaresh(d004).Contains(kvl(d003).Split(New String() {"-"}, StringSplitOptions.None)(0)) Then
                                    tedad += 1
                                End If
                            Next
                            ' Every listed item gets a line, including items with a count of 0.
                            mailtext &= (kvl(d003).Split(New String() {"-"}, StringSplitOptions.None)(0) & " *** " & Str(tedad) & " عدد<br>")
                            ' tedad is a shared field, so it is reset for each item; without this,
                            ' each item's count would include all the items before it.
                            tedad = 0
                        Next
                    End If
                    ' This closing block ends the report with a separator, a bold footer and the
                    ' closing paragraph tag.
                    mailtext &= ("</br>")
                    mailtext &= ("----------------------------------------------------------<br>")
                    mailtext &= ("<b>Created By Game Club Accounting v7.0</b><br>")
                    mailtext &= ("ZalvaTix.example</b>")
                    mailtext &= ("</p>")

                    ' The finished HTML replaces any earlier mailtext.cb (append is False), so the
                    ' file always holds only the latest report.
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\mailtext.cb", mailtext, False)
                    ' mailcounter is read from its file with Val, so non-numeric text gives 0; the
                    ' file has no existence check, and nothing here increments or writes the
                    ' counter back.
                    mailcounter = Val(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\mailcounter.cb"))
                    ' The subject line is written to its own file and includes the report number,
                    ' with the leading space that Str adds.
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\mailsubject.cb", "گزارش شماره " & Str(mailcounter) & "  صندوق نرم افزار مدیریت کلوپ", False)
                    ' The sender executable is started from the program folder after both files
                    ' are written, so the text and subject are already on disk when it starts.
                    Process.Start(My.Application.Info.DirectoryPath & "\GameClub SendMail.exe")

                Else
                    ' Once the clock leaves the configured minute, the latch resets, so the same
                    ' minute on the next day builds the report again.
                    onetimeemail = 0
                End If
            Else
                ' Turning the mail setting off or changing it away from 10 also resets the latch,
                ' so the report can run again once the setting is restored.
                onetimeemail = 0
            End If
        End If

    End Sub

End Class
