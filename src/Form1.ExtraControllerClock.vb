' Keeps a running hours, minutes and seconds count for 72 stations, and on each tick of Timer3 it
' advances only the stations whose check box is ticked. Three parallel arrays, second2, minute2
' and hour2, share one index per station, so station n's time is hour2(n), minute2(n) and
' second2(n), and every change must use the same index in all three. The single tick handler walks
' indexes 1 to 72 in order, with one If block per station. Each block tests that station's check
' box, increments and carries its count, and writes the result to that station's label. Between
' ticks the only state is these arrays and the label texts.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps no state of its own: each block reads one check box, updates the three arrays at one
    ''' index and rewrites one label. No block reads another index, so reordering the blocks changes
    ''' no result. Index 0 of the arrays is never touched here. The arrays must reach at least index
    ''' 72, or the last blocks would throw an IndexOutOfRangeException.
    ''' </summary>
    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' A station only advances while its box is ticked. Unticking freezes the count, because
        ' nothing in this handler zeroes it, and ticking the box again resumes from that value,
        ' not from zero.
        If CheckBox2.Checked = True Then
            ' Adds one per tick, so the value counts ticks seen while the box was ticked, not
            ' clock time measured by this code. A tick that arrives late still adds exactly one.
            second2(1) += 1
            ' Seconds roll over first so that a carry into minutes is seen by the minute check
            ' below in the same tick. This test and the minute test compare for exactly 60, so
            ' they rely on both values starting each tick below 60; a value already past 60 would
            ' never be reset.
            If second2(1) = 60 Then
                second2(1) = 0
                minute2(1) += 1
            End If
            ' Sits after the seconds carry, not inside it, so both carries can fire in one tick.
            ' From 1 : 59 : 59, seconds reach 60 and reset, minutes reach 60 and reset, and hours
            ' become 2, giving 2 : 0 : 0.
            If minute2(1) = 60 Then
                minute2(1) = 0
                ' Hours have no upper check and keep growing, so a station left on for 30 hours
                ' shows 30 as its first field.
                hour2(1) += 1
            End If
            ' ToString adds no zero padding, so 1 hour, 5 minutes and 7 seconds shows as 1 : 5 :
            ' 7, with a space on each side of every colon. Because both resets happen before this
            ' write, the minutes and seconds shown always run from 0 to 59 and never show 60.
            Label12.Text = hour2(1).ToString & " : " & minute2(1).ToString & " : " & second2(1).ToString

        End If
        ' Station 2 pairs CheckBox3 with Label11. The check box number, array index and label
        ' number follow no single formula, so read each block's pairing before moving or renaming
        ' a control.
        If CheckBox3.Checked = True Then
            second2(2) += 1
            If second2(2) = 60 Then
                second2(2) = 0
                minute2(2) += 1
            End If
            If minute2(2) = 60 Then
                minute2(2) = 0
                hour2(2) += 1
            End If
            ' Worked example for station 2 starting at 0 : 0 : 59: seconds reach 60 and reset,
            ' minutes become 1, and this line writes 0 : 1 : 0.
            Label11.Text = hour2(2).ToString & " : " & minute2(2).ToString & " : " & second2(2).ToString

        End If
        ' Station 3 takes CheckBox5 and station 4 takes CheckBox4, so in each pair the
        ' higher-numbered box drives the lower index. The same crossed pairing repeats in most of
        ' the blocks that follow.
        If CheckBox5.Checked = True Then
            second2(3) += 1
            If second2(3) = 60 Then
                second2(3) = 0
                minute2(3) += 1
            End If
            If minute2(3) = 60 Then
                minute2(3) = 0
                hour2(3) += 1
            End If
            Label51.Text = hour2(3).ToString & " : " & minute2(3).ToString & " : " & second2(3).ToString

        End If
        ' Station 4 is CheckBox4 shown on Label41. With minutes at 59 and seconds at 30, a tick
        ' only moves seconds to 31; the minute test then sees 59, not 60, and leaves hours
        ' unchanged.
        If CheckBox4.Checked = True Then
            second2(4) += 1
            If second2(4) = 60 Then
                second2(4) = 0
                minute2(4) += 1
            End If
            If minute2(4) = 60 Then
                minute2(4) = 0
                hour2(4) += 1
            End If
            Label41.Text = hour2(4).ToString & " : " & minute2(4).ToString & " : " & second2(4).ToString

        End If
        ' Station 5 is CheckBox7 shown on Label65. After 3725 ticks with the box ticked, the label
        ' reads 1 : 2 : 5, because 3600 ticks make one hour, 120 make two minutes and 5 remain.
        If CheckBox7.Checked = True Then
            second2(5) += 1
            If second2(5) = 60 Then
                second2(5) = 0
                minute2(5) += 1
            End If
            If minute2(5) = 60 Then
                minute2(5) = 0
                hour2(5) += 1
            End If
            Label65.Text = hour2(5).ToString & " : " & minute2(5).ToString & " : " & second2(5).ToString

        End If
        ' Station 6 is CheckBox6 shown on Label63. Its label text is not set by this handler until
        ' the first tick on which the box is ticked.
        If CheckBox6.Checked = True Then
            second2(6) += 1
            If second2(6) = 60 Then
                second2(6) = 0
                minute2(6) += 1
            End If
            If minute2(6) = 60 Then
                minute2(6) = 0
                hour2(6) += 1
            End If
            Label63.Text = hour2(6).ToString & " : " & minute2(6).ToString & " : " & second2(6).ToString

        End If
        ' Station 7 is CheckBox9 shown on Label77. Unticking a box partway between ticks credits
        ' nothing for that partial interval, and re-ticking earns a whole second on the next tick.
        If CheckBox9.Checked = True Then
            second2(7) += 1
            If second2(7) = 60 Then
                second2(7) = 0
                minute2(7) += 1
            End If
            If minute2(7) = 60 Then
                minute2(7) = 0
                hour2(7) += 1
            End If
            Label77.Text = hour2(7).ToString & " : " & minute2(7).ToString & " : " & second2(7).ToString

        End If
        ' Station 8 is CheckBox8 shown on Label75. A box ticked just before a tick fires gets a
        ' full second on that tick, because the handler counts ticks, not the moment the box
        ' changed.
        If CheckBox8.Checked = True Then
            second2(8) += 1
            If second2(8) = 60 Then
                second2(8) = 0
                minute2(8) += 1
            End If
            If minute2(8) = 60 Then
                minute2(8) = 0
                hour2(8) += 1
            End If
            Label75.Text = hour2(8).ToString & " : " & minute2(8).ToString & " : " & second2(8).ToString

        End If
        ' Station 9 is CheckBox11 shown on Label87.
        If CheckBox11.Checked = True Then
            second2(9) += 1
            If second2(9) = 60 Then
                second2(9) = 0
                minute2(9) += 1
            End If
            If minute2(9) = 60 Then
                minute2(9) = 0
                hour2(9) += 1
            End If
            Label87.Text = hour2(9).ToString & " : " & minute2(9).ToString & " : " & second2(9).ToString

        End If
        ' Station 10 is CheckBox10 shown on Label79. To restart a station from zero, all three
        ' arrays at its index must be set to 0; setting seconds alone would leave the old minutes
        ' and hours in place.
        If CheckBox10.Checked = True Then
            second2(10) += 1
            If second2(10) = 60 Then
                second2(10) = 0
                minute2(10) += 1
            End If
            If minute2(10) = 60 Then
                minute2(10) = 0
                hour2(10) += 1
            End If
            Label79.Text = hour2(10).ToString & " : " & minute2(10).ToString & " : " & second2(10).ToString

        End If
        ' Station 11 is CheckBox13 shown on Label91. A value changed elsewhere in any of the three
        ' arrays only appears on the label after this block next runs with its box ticked.
        If CheckBox13.Checked = True Then
            second2(11) += 1
            If second2(11) = 60 Then
                second2(11) = 0
                minute2(11) += 1
            End If
            If minute2(11) = 60 Then
                minute2(11) = 0
                hour2(11) += 1
            End If
            Label91.Text = hour2(11).ToString & " : " & minute2(11).ToString & " : " & second2(11).ToString

        End If
        ' Station 12 is CheckBox12 shown on Label89. Stations ticked at different moments stay
        ' independent, because each one's arrays change only inside its own block.
        If CheckBox12.Checked = True Then
            second2(12) += 1
            If second2(12) = 60 Then
                second2(12) = 0
                minute2(12) += 1
            End If
            If minute2(12) = 60 Then
                minute2(12) = 0
                hour2(12) += 1
            End If
            Label89.Text = hour2(12).ToString & " : " & minute2(12).ToString & " : " & second2(12).ToString

        End If
        ' Station 13 is CheckBox15 shown on Label101. From 0 : 59 : 59 one tick gives 1 : 0 : 0,
        ' with both carries firing together.
        If CheckBox15.Checked = True Then
            second2(13) += 1
            If second2(13) = 60 Then
                second2(13) = 0
                minute2(13) += 1
            End If
            If minute2(13) = 60 Then
                minute2(13) = 0
                hour2(13) += 1
            End If
            Label101.Text = hour2(13).ToString & " : " & minute2(13).ToString & " : " & second2(13).ToString

        End If
        ' Station 14 is CheckBox14 shown on Label99. The label is rewritten every tick even when
        ' only the seconds field changes.
        If CheckBox14.Checked = True Then
            second2(14) += 1
            If second2(14) = 60 Then
                second2(14) = 0
                minute2(14) += 1
            End If
            If minute2(14) = 60 Then
                minute2(14) = 0
                hour2(14) += 1
            End If
            Label99.Text = hour2(14).ToString & " : " & minute2(14).ToString & " : " & second2(14).ToString

        End If
        ' Station 15 is CheckBox17 shown on Label113. Ten minutes with the box ticked is 600
        ' ticks, which shows as 0 : 10 : 0.
        If CheckBox17.Checked = True Then
            second2(15) += 1
            If second2(15) = 60 Then
                second2(15) = 0
                minute2(15) += 1
            End If
            If minute2(15) = 60 Then
                minute2(15) = 0
                hour2(15) += 1
            End If
            Label113.Text = hour2(15).ToString & " : " & minute2(15).ToString & " : " & second2(15).ToString
        End If
        ' Station 16 is CheckBox16 shown on Label111. Starting from 2 : 14 : 58, two ticks give 2
        ' : 14 : 59 and then 2 : 15 : 0.
        If CheckBox16.Checked = True Then
            second2(16) += 1
            If second2(16) = 60 Then
                second2(16) = 0
                minute2(16) += 1
            End If
            If minute2(16) = 60 Then
                minute2(16) = 0
                hour2(16) += 1
            End If
            Label111.Text = hour2(16).ToString & " : " & minute2(16).ToString & " : " & second2(16).ToString
        End If
        ' Station 17 is CheckBox19 shown on Label125.
        If CheckBox19.Checked = True Then
            second2(17) += 1
            If second2(17) = 60 Then
                second2(17) = 0
                minute2(17) += 1
            End If
            If minute2(17) = 60 Then
                minute2(17) = 0
                hour2(17) += 1
            End If
            Label125.Text = hour2(17).ToString & " : " & minute2(17).ToString & " : " & second2(17).ToString
        End If
        ' Station 18 is CheckBox18 shown on Label123. While the box is unticked the label keeps
        ' whatever it last showed, so a paused station still displays its elapsed time.
        If CheckBox18.Checked = True Then
            second2(18) += 1
            If second2(18) = 60 Then
                second2(18) = 0
                minute2(18) += 1
            End If
            If minute2(18) = 60 Then
                minute2(18) = 0
                hour2(18) += 1
            End If
            Label123.Text = hour2(18).ToString & " : " & minute2(18).ToString & " : " & second2(18).ToString
        End If
        ' From station 19 onward the test is written as Checked without = True. For a Boolean
        ' property both forms give the same result. Station 19 uses CheckBox21 and Label137.
        If CheckBox21.Checked Then
            second2(19) += 1
            If second2(19) = 60 Then
                second2(19) = 0
                minute2(19) += 1
            End If
            If minute2(19) = 60 Then
                minute2(19) = 0
                hour2(19) += 1
            End If
            Label137.Text = hour2(19).ToString & " : " & minute2(19).ToString & " : " & second2(19).ToString
        End If
        ' Station 20 is CheckBox20 shown on Label135.
        If CheckBox20.Checked Then
            second2(20) += 1
            If second2(20) = 60 Then
                second2(20) = 0
                minute2(20) += 1
            End If
            If minute2(20) = 60 Then
                minute2(20) = 0
                hour2(20) += 1
            End If
            Label135.Text = hour2(20).ToString & " : " & minute2(20).ToString & " : " & second2(20).ToString
        End If
        ' Station 21 is CheckBox23 shown on Label147. Ninety seconds with the box ticked gives 0 :
        ' 1 : 30.
        If CheckBox23.Checked Then
            second2(21) += 1
            If second2(21) = 60 Then
                second2(21) = 0
                minute2(21) += 1
            End If
            If minute2(21) = 60 Then
                minute2(21) = 0
                hour2(21) += 1
            End If
            Label147.Text = hour2(21).ToString & " : " & minute2(21).ToString & " : " & second2(21).ToString
        End If
        ' Station 22 is CheckBox22 shown on Label139. Its label number does not sit next to that
        ' of station 21, so it cannot be found by counting from station 21's label.
        If CheckBox22.Checked Then
            second2(22) += 1
            If second2(22) = 60 Then
                second2(22) = 0
                minute2(22) += 1
            End If
            If minute2(22) = 60 Then
                minute2(22) = 0
                hour2(22) += 1
            End If
            Label139.Text = hour2(22).ToString & " : " & minute2(22).ToString & " : " & second2(22).ToString
        End If
        ' Station 23 is CheckBox25 shown on Label151.
        If CheckBox25.Checked Then
            second2(23) += 1
            If second2(23) = 60 Then
                second2(23) = 0
                minute2(23) += 1
            End If
            If minute2(23) = 60 Then
                minute2(23) = 0
                hour2(23) += 1
            End If
            Label151.Text = hour2(23).ToString & " : " & minute2(23).ToString & " : " & second2(23).ToString
        End If
        ' Station 24 is CheckBox24 shown on Label149.
        If CheckBox24.Checked Then
            second2(24) += 1
            If second2(24) = 60 Then
                second2(24) = 0
                minute2(24) += 1
            End If
            If minute2(24) = 60 Then
                minute2(24) = 0
                hour2(24) += 1
            End If
            Label149.Text = hour2(24).ToString & " : " & minute2(24).ToString & " : " & second2(24).ToString
        End If
        ' Station 25 is CheckBox27 shown on Label161. Two hours and a half is 9000 ticks, which
        ' shows as 2 : 30 : 0.
        If CheckBox27.Checked Then
            second2(25) += 1
            If second2(25) = 60 Then
                second2(25) = 0
                minute2(25) += 1
            End If
            If minute2(25) = 60 Then
                minute2(25) = 0
                hour2(25) += 1
            End If
            Label161.Text = hour2(25).ToString & " : " & minute2(25).ToString & " : " & second2(25).ToString
        End If
        If CheckBox26.Checked Then
            second2(26) += 1
            If second2(26) = 60 Then
                second2(26) = 0
                minute2(26) += 1
            End If
            If minute2(26) = 60 Then
                minute2(26) = 0
                hour2(26) += 1
            End If
            Label159.Text = hour2(26).ToString & " : " & minute2(26).ToString & " : " & second2(26).ToString
        End If
        ' Station 27 is CheckBox29 shown on Label173.
        If CheckBox29.Checked Then
            second2(27) += 1
            If second2(27) = 60 Then
                second2(27) = 0
                minute2(27) += 1
            End If
            If minute2(27) = 60 Then
                minute2(27) = 0
                hour2(27) += 1
            End If
            Label173.Text = hour2(27).ToString & " : " & minute2(27).ToString & " : " & second2(27).ToString
        End If
        If CheckBox28.Checked Then
            second2(28) += 1
            If second2(28) = 60 Then
                second2(28) = 0
                minute2(28) += 1
            End If
            If minute2(28) = 60 Then
                minute2(28) = 0
                hour2(28) += 1
            End If
            Label171.Text = hour2(28).ToString & " : " & minute2(28).ToString & " : " & second2(28).ToString
        End If
        ' Station 29 is CheckBox31 shown on Label185. The seconds counter returns to 0 once every
        ' 60 ticks, and the minutes counter once every 3600.
        If CheckBox31.Checked Then
            second2(29) += 1
            If second2(29) = 60 Then
                second2(29) = 0
                minute2(29) += 1
            End If
            If minute2(29) = 60 Then
                minute2(29) = 0
                hour2(29) += 1
            End If
            Label185.Text = hour2(29).ToString & " : " & minute2(29).ToString & " : " & second2(29).ToString
        End If
        If CheckBox30.Checked Then
            second2(30) += 1
            If second2(30) = 60 Then
                second2(30) = 0
                minute2(30) += 1
            End If
            If minute2(30) = 60 Then
                minute2(30) = 0
                hour2(30) += 1
            End If
            Label183.Text = hour2(30).ToString & " : " & minute2(30).ToString & " : " & second2(30).ToString
        End If
        ' Station 31 is CheckBox33 shown on Label197.
        If CheckBox33.Checked Then
            second2(31) += 1
            If second2(31) = 60 Then
                second2(31) = 0
                minute2(31) += 1
            End If
            If minute2(31) = 60 Then
                minute2(31) = 0
                hour2(31) += 1
            End If
            Label197.Text = hour2(31).ToString & " : " & minute2(31).ToString & " : " & second2(31).ToString
        End If
        If CheckBox32.Checked Then
            second2(32) += 1
            If second2(32) = 60 Then
                second2(32) = 0
                minute2(32) += 1
            End If
            If minute2(32) = 60 Then
                minute2(32) = 0
                hour2(32) += 1
            End If
            Label195.Text = hour2(32).ToString & " : " & minute2(32).ToString & " : " & second2(32).ToString
        End If
        ' Station 33 is CheckBox35 shown on Label207. At 0 : 0 : 0 the first tick gives 0 : 0 : 1,
        ' because neither carry test matches 1.
        If CheckBox35.Checked Then
            second2(33) += 1
            If second2(33) = 60 Then
                second2(33) = 0
                minute2(33) += 1
            End If
            If minute2(33) = 60 Then
                minute2(33) = 0
                hour2(33) += 1
            End If
            Label207.Text = hour2(33).ToString & " : " & minute2(33).ToString & " : " & second2(33).ToString
        End If
        If CheckBox34.Checked Then
            second2(34) += 1
            If second2(34) = 60 Then
                second2(34) = 0
                minute2(34) += 1
            End If
            If minute2(34) = 60 Then
                minute2(34) = 0
                hour2(34) += 1
            End If
            Label199.Text = hour2(34).ToString & " : " & minute2(34).ToString & " : " & second2(34).ToString
        End If
        ' Station 35 is CheckBox37 shown on Label211.
        If CheckBox37.Checked Then
            second2(35) += 1
            If second2(35) = 60 Then
                second2(35) = 0
                minute2(35) += 1
            End If
            If minute2(35) = 60 Then
                minute2(35) = 0
                hour2(35) += 1
            End If
            Label211.Text = hour2(35).ToString & " : " & minute2(35).ToString & " : " & second2(35).ToString
        End If
        If CheckBox36.Checked Then
            second2(36) += 1
            If second2(36) = 60 Then
                second2(36) = 0
                minute2(36) += 1
            End If
            If minute2(36) = 60 Then
                minute2(36) = 0
                hour2(36) += 1
            End If
            Label209.Text = hour2(36).ToString & " : " & minute2(36).ToString & " : " & second2(36).ToString
        End If
        ' Station 37 is CheckBox39 shown on Label221.
        If CheckBox39.Checked Then
            second2(37) += 1
            If second2(37) = 60 Then
                second2(37) = 0
                minute2(37) += 1
            End If
            If minute2(37) = 60 Then
                minute2(37) = 0
                hour2(37) += 1
            End If
            Label221.Text = hour2(37).ToString & " : " & minute2(37).ToString & " : " & second2(37).ToString
        End If
        If CheckBox38.Checked Then
            second2(38) += 1
            If second2(38) = 60 Then
                second2(38) = 0
                minute2(38) += 1
            End If
            If minute2(38) = 60 Then
                minute2(38) = 0
                hour2(38) += 1
            End If
            Label219.Text = hour2(38).ToString & " : " & minute2(38).ToString & " : " & second2(38).ToString
        End If
        ' Station 39 is CheckBox41 shown on Label233.
        If CheckBox41.Checked Then
            second2(39) += 1
            If second2(39) = 60 Then
                second2(39) = 0
                minute2(39) += 1
            End If
            If minute2(39) = 60 Then
                minute2(39) = 0
                hour2(39) += 1
            End If
            Label233.Text = hour2(39).ToString & " : " & minute2(39).ToString & " : " & second2(39).ToString
        End If
        If CheckBox40.Checked Then
            second2(40) += 1
            If second2(40) = 60 Then
                second2(40) = 0
                minute2(40) += 1
            End If
            If minute2(40) = 60 Then
                minute2(40) = 0
                hour2(40) += 1
            End If
            Label231.Text = hour2(40).ToString & " : " & minute2(40).ToString & " : " & second2(40).ToString
        End If
        ' Station 41 is CheckBox43 shown on Label245.
        If CheckBox43.Checked Then
            second2(41) += 1
            If second2(41) = 60 Then
                second2(41) = 0
                minute2(41) += 1
            End If
            If minute2(41) = 60 Then
                minute2(41) = 0
                hour2(41) += 1
            End If
            Label245.Text = hour2(41).ToString & " : " & minute2(41).ToString & " : " & second2(41).ToString
        End If
        ' Station 42 takes CheckBox45, not CheckBox42; CheckBox42 is read only by the station 71
        ' block near the end.
        If CheckBox45.Checked Then
            second2(42) += 1
            If second2(42) = 60 Then
                second2(42) = 0
                minute2(42) += 1
            End If
            If minute2(42) = 60 Then
                minute2(42) = 0
                hour2(42) += 1
            End If
            Label257.Text = hour2(42).ToString & " : " & minute2(42).ToString & " : " & second2(42).ToString
        End If
        If CheckBox44.Checked Then
            second2(43) += 1
            If second2(43) = 60 Then
                second2(43) = 0
                minute2(43) += 1
            End If
            If minute2(43) = 60 Then
                minute2(43) = 0
                hour2(43) += 1
            End If
            Label255.Text = hour2(43).ToString & " : " & minute2(43).ToString & " : " & second2(43).ToString
        End If
        ' Station 44 is CheckBox47 shown on Label267.
        If CheckBox47.Checked Then
            second2(44) += 1
            If second2(44) = 60 Then
                second2(44) = 0
                minute2(44) += 1
            End If
            If minute2(44) = 60 Then
                minute2(44) = 0
                hour2(44) += 1
            End If
            Label267.Text = hour2(44).ToString & " : " & minute2(44).ToString & " : " & second2(44).ToString
        End If
        If CheckBox46.Checked Then
            second2(45) += 1
            If second2(45) = 60 Then
                second2(45) = 0
                minute2(45) += 1
            End If
            If minute2(45) = 60 Then
                minute2(45) = 0
                hour2(45) += 1
            End If
            Label259.Text = hour2(45).ToString & " : " & minute2(45).ToString & " : " & second2(45).ToString
        End If
        ' Station 46 is CheckBox49 shown on Label271.
        If CheckBox49.Checked Then
            second2(46) += 1
            If second2(46) = 60 Then
                second2(46) = 0
                minute2(46) += 1
            End If
            If minute2(46) = 60 Then
                minute2(46) = 0
                hour2(46) += 1
            End If
            Label271.Text = hour2(46).ToString & " : " & minute2(46).ToString & " : " & second2(46).ToString
        End If
        If CheckBox48.Checked Then
            second2(47) += 1
            If second2(47) = 60 Then
                second2(47) = 0
                minute2(47) += 1
            End If
            If minute2(47) = 60 Then
                minute2(47) = 0
                hour2(47) += 1
            End If
            Label269.Text = hour2(47).ToString & " : " & minute2(47).ToString & " : " & second2(47).ToString
        End If
        ' Station 48 is CheckBox51 shown on Label281.
        If CheckBox51.Checked Then
            second2(48) += 1
            If second2(48) = 60 Then
                second2(48) = 0
                minute2(48) += 1
            End If
            If minute2(48) = 60 Then
                minute2(48) = 0
                hour2(48) += 1
            End If
            Label281.Text = hour2(48).ToString & " : " & minute2(48).ToString & " : " & second2(48).ToString
        End If
        If CheckBox50.Checked Then
            second2(49) += 1
            If second2(49) = 60 Then
                second2(49) = 0
                minute2(49) += 1
            End If
            If minute2(49) = 60 Then
                minute2(49) = 0
                hour2(49) += 1
            End If
            Label279.Text = hour2(49).ToString & " : " & minute2(49).ToString & " : " & second2(49).ToString
        End If
        ' Station 50 takes CheckBox53, and the next block takes CheckBox55, so CheckBox52 is
        ' skipped here. CheckBox52 is read only by the station 72 block at the end.
        If CheckBox53.Checked Then
            second2(50) += 1
            If second2(50) = 60 Then
                second2(50) = 0
                minute2(50) += 1
            End If
            If minute2(50) = 60 Then
                minute2(50) = 0
                hour2(50) += 1
            End If
            Label295.Text = hour2(50).ToString & " : " & minute2(50).ToString & " : " & second2(50).ToString
        End If
        If CheckBox55.Checked Then
            second2(51) += 1
            If second2(51) = 60 Then
                second2(51) = 0
                minute2(51) += 1
            End If
            If minute2(51) = 60 Then
                minute2(51) = 0
                hour2(51) += 1
            End If
            Label305.Text = hour2(51).ToString & " : " & minute2(51).ToString & " : " & second2(51).ToString
        End If
        If CheckBox54.Checked Then
            second2(52) += 1
            If second2(52) = 60 Then
                second2(52) = 0
                minute2(52) += 1
            End If
            If minute2(52) = 60 Then
                minute2(52) = 0
                hour2(52) += 1
            End If
            Label303.Text = hour2(52).ToString & " : " & minute2(52).ToString & " : " & second2(52).ToString
        End If
        ' Station 53 is CheckBox57 shown on Label323, and station 54 follows on Label313.
        If CheckBox57.Checked Then
            second2(53) += 1
            If second2(53) = 60 Then
                second2(53) = 0
                minute2(53) += 1
            End If
            If minute2(53) = 60 Then
                minute2(53) = 0
                hour2(53) += 1
            End If
            Label323.Text = hour2(53).ToString & " : " & minute2(53).ToString & " : " & second2(53).ToString
        End If
        If CheckBox56.Checked Then
            second2(54) += 1
            If second2(54) = 60 Then
                second2(54) = 0
                minute2(54) += 1
            End If
            If minute2(54) = 60 Then
                minute2(54) = 0
                hour2(54) += 1
            End If
            Label313.Text = hour2(54).ToString & " : " & minute2(54).ToString & " : " & second2(54).ToString
        End If
        ' Station 55 is CheckBox59 shown on Label333.
        If CheckBox59.Checked Then
            second2(55) += 1
            If second2(55) = 60 Then
                second2(55) = 0
                minute2(55) += 1
            End If
            If minute2(55) = 60 Then
                minute2(55) = 0
                hour2(55) += 1
            End If
            Label333.Text = hour2(55).ToString & " : " & minute2(55).ToString & " : " & second2(55).ToString
        End If
        If CheckBox58.Checked Then
            second2(56) += 1
            If second2(56) = 60 Then
                second2(56) = 0
                minute2(56) += 1
            End If
            If minute2(56) = 60 Then
                minute2(56) = 0
                hour2(56) += 1
            End If
            Label325.Text = hour2(56).ToString & " : " & minute2(56).ToString & " : " & second2(56).ToString
        End If
        ' Station 57 is CheckBox61 shown on Label343.
        If CheckBox61.Checked Then
            second2(57) += 1
            If second2(57) = 60 Then
                second2(57) = 0
                minute2(57) += 1
            End If
            If minute2(57) = 60 Then
                minute2(57) = 0
                hour2(57) += 1
            End If
            Label343.Text = hour2(57).ToString & " : " & minute2(57).ToString & " : " & second2(57).ToString
        End If
        If CheckBox60.Checked Then
            second2(58) += 1
            If second2(58) = 60 Then
                second2(58) = 0
                minute2(58) += 1
            End If
            If minute2(58) = 60 Then
                minute2(58) = 0
                hour2(58) += 1
            End If
            Label335.Text = hour2(58).ToString & " : " & minute2(58).ToString & " : " & second2(58).ToString
        End If
        ' Station 59 is CheckBox63 shown on Label353.
        If CheckBox63.Checked Then
            second2(59) += 1
            If second2(59) = 60 Then
                second2(59) = 0
                minute2(59) += 1
            End If
            If minute2(59) = 60 Then
                minute2(59) = 0
                hour2(59) += 1
            End If
            Label353.Text = hour2(59).ToString & " : " & minute2(59).ToString & " : " & second2(59).ToString
        End If
        If CheckBox62.Checked Then
            second2(60) += 1
            If second2(60) = 60 Then
                second2(60) = 0
                minute2(60) += 1
            End If
            If minute2(60) = 60 Then
                minute2(60) = 0
                hour2(60) += 1
            End If
            Label345.Text = hour2(60).ToString & " : " & minute2(60).ToString & " : " & second2(60).ToString
        End If
        ' Stations 61 to 70 write to Label399 through Label407 and to Label355. These label
        ' numbers form a separate run from the blocks above. Station 61 itself uses CheckBox65 and
        ' Label399.
        If CheckBox65.Checked Then
            second2(61) += 1
            If second2(61) = 60 Then
                second2(61) = 0
                minute2(61) += 1
            End If
            If minute2(61) = 60 Then
                minute2(61) = 0
                hour2(61) += 1
            End If
            Label399.Text = hour2(61).ToString & " : " & minute2(61).ToString & " : " & second2(61).ToString
        End If
        ' Station 62 is CheckBox64 but writes to Label355, the one label in this run outside the
        ' 399 to 407 range.
        If CheckBox64.Checked Then
            second2(62) += 1
            If second2(62) = 60 Then
                second2(62) = 0
                minute2(62) += 1
            End If
            If minute2(62) = 60 Then
                minute2(62) = 0
                hour2(62) += 1
            End If
            Label355.Text = hour2(62).ToString & " : " & minute2(62).ToString & " : " & second2(62).ToString
        End If
        ' Station 63 is CheckBox67 shown on Label401.
        If CheckBox67.Checked Then
            second2(63) += 1
            If second2(63) = 60 Then
                second2(63) = 0
                minute2(63) += 1
            End If
            If minute2(63) = 60 Then
                minute2(63) = 0
                hour2(63) += 1
            End If
            Label401.Text = hour2(63).ToString & " : " & minute2(63).ToString & " : " & second2(63).ToString
        End If
        If CheckBox66.Checked Then
            second2(64) += 1
            If second2(64) = 60 Then
                second2(64) = 0
                minute2(64) += 1
            End If
            If minute2(64) = 60 Then
                minute2(64) = 0
                hour2(64) += 1
            End If
            Label400.Text = hour2(64).ToString & " : " & minute2(64).ToString & " : " & second2(64).ToString
        End If
        ' Station 65 is CheckBox69 shown on Label403.
        If CheckBox69.Checked Then
            second2(65) += 1
            If second2(65) = 60 Then
                second2(65) = 0
                minute2(65) += 1
            End If
            If minute2(65) = 60 Then
                minute2(65) = 0
                hour2(65) += 1
            End If
            Label403.Text = hour2(65).ToString & " : " & minute2(65).ToString & " : " & second2(65).ToString
        End If
        If CheckBox68.Checked Then
            second2(66) += 1
            If second2(66) = 60 Then
                second2(66) = 0
                minute2(66) += 1
            End If
            If minute2(66) = 60 Then
                minute2(66) = 0
                hour2(66) += 1
            End If
            Label402.Text = hour2(66).ToString & " : " & minute2(66).ToString & " : " & second2(66).ToString
        End If
        ' Station 67 is CheckBox71 shown on Label405.
        If CheckBox71.Checked Then
            second2(67) += 1
            If second2(67) = 60 Then
                second2(67) = 0
                minute2(67) += 1
            End If
            If minute2(67) = 60 Then
                minute2(67) = 0
                hour2(67) += 1
            End If
            Label405.Text = hour2(67).ToString & " : " & minute2(67).ToString & " : " & second2(67).ToString
        End If
        If CheckBox70.Checked Then
            second2(68) += 1
            If second2(68) = 60 Then
                second2(68) = 0
                minute2(68) += 1
            End If
            If minute2(68) = 60 Then
                minute2(68) = 0
                hour2(68) += 1
            End If
            Label404.Text = hour2(68).ToString & " : " & minute2(68).ToString & " : " & second2(68).ToString
        End If
        ' Station 69 is CheckBox73 shown on Label407, the highest label number written by this
        ' handler.
        If CheckBox73.Checked Then
            second2(69) += 1
            If second2(69) = 60 Then
                second2(69) = 0
                minute2(69) += 1
            End If
            If minute2(69) = 60 Then
                minute2(69) = 0
                hour2(69) += 1
            End If
            Label407.Text = hour2(69).ToString & " : " & minute2(69).ToString & " : " & second2(69).ToString
        End If
        If CheckBox72.Checked Then
            second2(70) += 1
            If second2(70) = 60 Then
                second2(70) = 0
                minute2(70) += 1
            End If
            If minute2(70) = 60 Then
                minute2(70) = 0
                hour2(70) += 1
            End If
            Label406.Text = hour2(70).ToString & " : " & minute2(70).ToString & " : " & second2(70).ToString
        End If
        ' Station 71 is driven by CheckBox42 and shown on Label243, out of step with its
        ' neighbours. A new station added after this block needs its own unused index, shared by
        ' all three arrays.
        If CheckBox42.Checked Then
            second2(71) += 1
            If second2(71) = 60 Then
                second2(71) = 0
                minute2(71) += 1
            End If
            If minute2(71) = 60 Then
                minute2(71) = 0
                hour2(71) += 1
            End If
            Label243.Text = hour2(71).ToString & " : " & minute2(71).ToString & " : " & second2(71).ToString
        End If
        ' The last block, station 72, uses CheckBox52 and Label293. Index 72 is the highest one
        ' this handler touches, so it is the upper bound all three arrays must reach.
        If CheckBox52.Checked Then
            second2(72) += 1
            If second2(72) = 60 Then
                second2(72) = 0
                minute2(72) += 1
            End If
            If minute2(72) = 60 Then
                minute2(72) = 0
                hour2(72) += 1
            End If
            Label293.Text = hour2(72).ToString & " : " & minute2(72).ToString & " : " & second2(72).ToString
        End If

    End Sub

End Class
