' Closes out a station's session when the checkout button is pressed. It works out the amount due,
' records it by payment method in text files under the Game Club folder in My Documents, and then
' returns the station on Form1 to its idle state. Control runs through one handler in a fixed
' order: total and rounding, the note log, the cash, account or split branch, extra-service
' totals, Form1's summary labels, per-console counters, the daily invoice line, an optional
' receipt on Form15, and finally the station reset. State is shared with Form1 through arrays
' indexed by Form1.stationnumber, and through fields such as mablagh, medit, bedehi and bedehkar
' that already hold values when the handler starts. Each file is either appended to or rewritten
' in full; the list files separate records with "~", and times.cb and bedehkar.cb separate fields
' inside a record with "`".
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The handler needs several things in place before it runs. Form1.stationnumber must name the
    ''' station being closed. bedehi must hold the debtor records that get written back to
    ''' bedehkar.cb, with bedehkar as the index of this customer's record or -1 when there is none.
    ''' consoles.cb must already exist with at least 13 "~"-separated fields. Each daily cash or
    ''' account file is created holding "0" before it is read, so those reads never meet a missing
    ''' file.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' kolebedehkaran collects the rebuilt debtor list. Clearing it first keeps records from an
        ' earlier checkout out of the text written to bedehkar.cb.
        kolebedehkaran = ""
        ' The operator's note is kept in info so that the same text goes to sell.cb and times.cb;
        ' the invoice and the receipt read TextBox1 directly.
        info = TextBox1.Text
        ' The customer code is the last space-separated word of Label3's caption. For example, a
        ' caption ending in " 42" gives "42". The debtor record and the times.cb entry are keyed
        ' by this value.
        code = Label3.Text.Split(" ")(Label3.Text.Split(" ").Length - 1)

        ' This clears the station's note on Form1 so the next session on this station starts
        ' without it.
        Form1.note(Form1.stationnumber) = ""
        ' An empty service amount becomes "0" so that the arithmetic below, the invoice fields and
        ' the later TextBox2.Text > 0 test all see a number. Comparing an empty string with 0
        ' would fail the string-to-Double conversion.
        If TextBox2.Text = "" Then TextBox2.Text = "0"
        ' When medit is 0, the extra-service amount in TextBox2 is added to the session total in
        ' mablagh. A nonzero medit replaces the total outright, and TextBox2 is then not added.
        If medit = 0 Then
            mablagh = mablagh + TextBox2.Text
        Else
            mablagh = medit
        End If
        ' A rondset of "0" leaves the total exact. Any other value rounds it down to a multiple of
        ' 500; for example, 12700 gives Int(25.4) = 25, so the total becomes 12500. Every amount
        ' recorded after this point uses the rounded value.
        If Form1.rondset = "0" Then

        Else
            mablagh = 500 * Int(mablagh / 500)
        End If

        ' The note is appended to sell.cb. The file is created on first use and added to after
        ' that.
        If Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\sell.cb") Then
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\sell.cb"), info, False)
        Else
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\sell.cb"), info, True)
        End If

        ' This clears the station's per-session service details on Form1.
        Form1.khadamatvinf(Form1.stationnumber) = ""

        ' In the cash path, the whole amount goes to today's cash total, and no debtor or account
        ' record is touched.
        If RadioButton1.Checked = True Then
            ' Daily files are named year-month-day from the local clock, without zero padding, so
            ' month 3 and day 7 give a name ending "-3-7-naghd.cb". A missing file is seeded with
            ' "0" so that the read below returns a number.
            If Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb"), "0", False)
            End If
            emrooz = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            ' The stored total is rewritten with mablagh added. For example, a stored "12000" plus
            ' a mablagh of 3500 leaves "15500" in the file.
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb"), (emrooz + mablagh).ToString, False)
            MessageBox.Show("با موفقیت انجام شد", "پرداخت نقدی", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ElseIf RadioButton2.Checked = True Then
            ' The debtor list is rebuilt from bedehi with this customer's old record left out, and
            ' every kept record is followed by "~". The customer's updated record is then added
            ' last, with no trailing separator.
            For i = 0 To bedehi.Length - 1
                If i = bedehkar Then
                    Continue For
                End If
                kolebedehkaran = kolebedehkaran + bedehi(i) + "~"
            Next

            ' An existing debt is increased by mablagh; a customer with no record gets a new one.
            ' For example, bedehi {"12`3000","15`500"}, bedehkar 1, code 15 and a mablagh of 2000
            ' produce "12`3000~15`2500".
            If Not bedehkar = -1 Then
                kolebedehkaran = kolebedehkaran + code.ToString + "`" + (bedehi(bedehkar).Split("`")(1) + mablagh).ToString
            Else
                kolebedehkaran = kolebedehkaran + code.ToString + "`" + (mablagh).ToString
            End If

            ' bedehkar.cb is overwritten in full with the rebuilt list, so any record that is not
            ' in bedehi is gone from the file afterwards.
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\bedehkar.cb"), kolebedehkaran, False)

            ' Today's account file is seeded with "0" when missing, the same way the cash file is.
            If Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb") Then
                My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb"), "0", False)
            End If
            emrooz = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb")

            ' Label23's value is compared with the amount charged. When it covers the amount, zero
            ' shortfall included, today's account total is written back unchanged. Only this total
            ' depends on Label23; the debtor record above was built from mablagh alone.
            If Val(Label23.Text) - (mablagh) > 0 Or Val(Label23.Text) - (mablagh) = 0 Then
                My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb"), emrooz.ToString, False)
            End If

            ' When Label23 falls short, only the shortfall is added to today's account total. For
            ' example, Label23 at 3000 with a mablagh of 5000 adds |3000 - 5000| = 2000.
            If Val(Label23.Text) - (mablagh) < 0 Then
                My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb"), (emrooz + Math.Abs((Val(Label23.Text) - (mablagh)))).ToString, False)
            End If
            ' Both outcomes above end with the same confirmation message.
            MessageBox.Show("با موفقیت به حساب مشتری افزوده شد و یا در صورت موجودی از کیف کاربر کسر گردید", "پرداخت غیر نقدی", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' times.cb is created empty if missing, so the whole file can be read and rewritten
            ' with one more record.
            If Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\times.cb") Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\times.cb", "", False)
            End If
            times = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\times.cb")

            ' Each record has the form code`local time -- Station n -- Mablagh amount Toman`note~.
            ' The file keeps its earlier content as the prefix, so records stay in the order they
            ' were made.
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\times.cb"),
                                                times +
                                                code.ToString +
                                                "`" +
                                                My.Computer.Clock.LocalTime.ToString +
                                                " -- " +
                                                "Station " +
                                                Form1.stationnumber.ToString +
                                                " -- " +
                                                "Mablagh " +
                                                mablagh.ToString +
                                                " Toman" +
                                                "`" + info +
                                                "~",
                                                False)
        ElseIf RadioButton3.Checked = True Then


            ' In the split path, the cash part typed into TextBox3 goes to today's cash total. Val
            ' reads leading digits and gives 0 for empty text, so a blank TextBox3 sends the whole
            ' amount to the account side.
            If Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
                My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb"), "0", False)
            End If
            emrooz = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            ' The cash file gets only the TextBox3 part, not the full mablagh.
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb"), (emrooz + Val(TextBox3.Text)).ToString, False)

            ' The debtor list is rebuilt exactly as in the account path, except that only the part
            ' not paid in cash is charged.
            For i = 0 To bedehi.Length - 1
                If i = bedehkar Then
                    Continue For
                End If
                kolebedehkaran = kolebedehkaran + bedehi(i) + "~"
            Next

            If Not bedehkar = -1 Then

                ' For example, a mablagh of 8000 with 5000 paid in cash adds 3000 to the
                ' customer's existing debt. A customer without a record gets a new record of 3000.
                kolebedehkaran = kolebedehkaran + code.ToString + "`" + (bedehi(bedehkar).Split("`")(1) + (mablagh - Val(TextBox3.Text))).ToString

            Else
                kolebedehkaran = kolebedehkaran + code.ToString + "`" + (mablagh - Val(TextBox3.Text)).ToString
            End If
            ' As in the account path, the rebuilt list replaces the whole debtor file.
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\bedehkar.cb"), kolebedehkaran, False)

            ' Today's account file is seeded with "0" when missing.
            If Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb") Then
                My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb"), "0", False)
            End If

            emrooz = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb")

            ' The comparison uses the remainder after cash rather than mablagh. With a mablagh of
            ' 8000, 5000 in cash and Label23 at 1000, the remainder is 3000 and Label23 does not
            ' cover it.
            If Val(Label23.Text) - (mablagh - Val(TextBox3.Text)) > 0 Or Val(Label23.Text) - (mablagh - Val(TextBox3.Text)) = 0 Then
                My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb"), emrooz.ToString, False)
            End If

            ' Only the shortfall is added to the account total. In the example above, |1000 -
            ' 3000| = 2000 is added.
            If Val(Label23.Text) - (mablagh - Val(TextBox3.Text)) < 0 Then
                My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb"), (emrooz + Math.Abs((Val(Label23.Text) - (mablagh - Val(TextBox3.Text))))).ToString, False)
            End If

            ' The split path ends with its own confirmation message.
            MessageBox.Show(" با موفقیت به حساب مشتری افزوده شد و یا در صورت موجودی از کیف کاربر کسر گردید", "پرداخت مقداری نقدی و مابقی غیر نقدی ", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' times.cb is created empty if missing before it is read.
            If Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\times.cb") Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\times.cb", "", False)
            End If
            times = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\times.cb")

            ' The usage record logs the remainder charged to the account, not the full mablagh.
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\times.cb"),
                                                times +
                                                code.ToString +
                                                "`" +
                                                My.Computer.Clock.LocalTime.ToString +
                                                " -- " +
                                                "Station " +
                                                Form1.stationnumber.ToString +
                                                " -- " +
                                                "Mablagh " +
                                                (mablagh - Val(TextBox3.Text)).ToString +
                                                " Toman" +
                                                "`" + info +
                                                "~",
                                                False)

        End If
        ' Extra-service amounts are tracked separately whatever the payment method. TextBox2 was
        ' set to "0" above when it was empty, so this comparison always has a number to convert.
        If TextBox2.Text > 0 Then
            ' The running service total starts at "0" the first time.
            If Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\khadamatvijeh.cb") Then
                My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\khadamatvijeh.cb"), "0", False)
            End If
            khadamat = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\khadamatvijeh.cb")
            ' The new amount is added to the stored running total, and the file is overwritten
            ' with the result.
            khadamat = khadamat + Val(TextBox2.Text)
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\khadamatvijeh.cb"), khadamat, False)
            ' Each service charge is also appended to the log as "amount Toman --- time~".
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\khadamatvijeh-log.cb"), TextBox2.Text + " Toman" + " --- " + My.Computer.Clock.LocalTime.ToString + "~", True)
        End If

        ' Form1's daily cash figure is refreshed from the file. This happens only if the file
        ' exists, because an account-only day may not have created it yet.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") Then
            Form1.Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
        End If

        ' Form1's daily account figure is refreshed the same way.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb") Then
            Form1.Label398.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb")
        End If

        ' Setting the station's alert entry to -1 clears it for this station.
        Form1.alert(Form1.stationnumber) = -1
        ' consoles.cb holds per-console counters separated by "~". Label401's value is added to
        ' the slot for the console type shown in Label18.
        consoles = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\consoles.cb").Split("~")
        ' Cases are tried in order, and the first match wins. A custom console named like a
        ' built-in type is therefore counted in the built-in slot. An unknown type adds nothing,
        ' and the file is written back unchanged.
        Select Case Label18.Text
            Case "PS 3"
                consoles(0) = Val(consoles(0)) + Val(Label401.Text)
            Case "PS 4"
                consoles(1) = Val(consoles(1)) + Val(Label401.Text)
            Case "Xbox 360"
                consoles(2) = Val(consoles(2)) + Val(Label401.Text)
            Case "Xbox one"
                consoles(3) = Val(consoles(3)) + Val(Label401.Text)
            Case "بیلیارد"
                consoles(4) = Val(consoles(4)) + Val(Label401.Text)
            Case "فوتبال دستی"
                consoles(5) = Val(consoles(5)) + Val(Label401.Text)
            Case "پینگ پنگ"
                consoles(6) = Val(consoles(6)) + Val(Label401.Text)
            Case "VR"
                consoles(7) = Val(consoles(7)) + Val(Label401.Text)
            ' Slots 8 to 11 belong to the custom consoles. Each name is field 11 of the matching
            ' Form1.customs entry, and each entry is read only when the cases before it did not
            ' match.
            Case Form1.customs(0).Split("~")(11)
                consoles(8) = Val(consoles(8)) + Val(Label401.Text)
            Case Form1.customs(1).Split("~")(11)
                consoles(9) = Val(consoles(9)) + Val(Label401.Text)
            Case Form1.customs(2).Split("~")(11)
                consoles(10) = Val(consoles(10)) + Val(Label401.Text)
            Case Form1.customs(3).Split("~")(11)
                consoles(11) = Val(consoles(11)) + Val(Label401.Text)
        End Select

        ' Exactly 13 fields are written back, and slot 12 passes through untouched. Any fields
        ' after the thirteenth in the old file are dropped.
        My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\consoles.cb"),
                                            consoles(0) + "~" + consoles(1) + "~" +
                                            consoles(2) + "~" + consoles(3) + "~" +
                                            consoles(4) + "~" + consoles(5) + "~" +
                                            consoles(6) + "~" + consoles(7) + "~" +
                                            consoles(8) + "~" + consoles(9) + "~" +
                                            consoles(10) + "~" + consoles(11) + "~" + consoles(12),
                                            False)

        ' One invoice record is appended to today's factor file. It starts with "`", and its
        ' fields are separated by "~": console, Label24, Label401, service amount, Label1,
        ' Label13, payment method, note, start time, end time and Label3.
        If RadioButton1.Checked = True Then
            ' Str puts a leading space before non-negative numbers, so hour 5 and minute 7 give a
            ' start time of " 5 : 7". The end time is unpadded, as in "14:3".
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-factor.cb"),
                                                "`" + Label18.Text + "~" + Label24.Text + "~" + Label401.Text + "~" + TextBox2.Text + "~" + Label1.Text + "~" + Label13.Text + "~" + "نقدی" + "~" + TextBox1.Text + "~" + Str(Form1.hour(Form1.stationnumber)) + " :" + Str(Form1.minute(Form1.stationnumber)) + "~" + My.Computer.Clock.LocalTime.Hour.ToString + ":" + My.Computer.Clock.LocalTime.Minute.ToString + "~" + Label3.Text,
                                                True)
        Else
            ' This branch covers the account path and the split path alike. Both are recorded
            ' under the account-or-wallet label, with no cash part shown.
            My.Computer.FileSystem.WriteAllText((My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-factor.cb"),
                                              "`" + Label18.Text + "~" + Label24.Text + "~" + Label401.Text + "~" + TextBox2.Text + "~" + Label1.Text + "~" + Label13.Text + "~" + "حساب مشتری یا کیف پول" + "~" + TextBox1.Text + "~" + Str(Form1.hour(Form1.stationnumber)) + " :" + Str(Form1.minute(Form1.stationnumber)) + "~" + My.Computer.Clock.LocalTime.Hour.ToString + ":" + My.Computer.Clock.LocalTime.Minute.ToString + "~" + Label3.Text,
                                              True)
        End If

        ' A receipt is offered only when Form1.lice is "ultim". Form1.prisetting(1) then chooses
        ' the mode: "0" prints nothing, "1" always shows Form15, and "2" asks first.
        If Form1.lice = "ultim" Then
            Select Case Form1.prisetting(1)
                Case "0"

                Case "1"
                    ' Form15 is filled with the same values that were written to the invoice, so
                    ' the receipt matches the logged record.
                    Form15.Label511.Text = Label18.Text
                    Form15.Label506.Text = Label24.Text
                    Form15.Label515.Text = Label401.Text
                    Form15.Label517.Text = TextBox2.Text
                    Form15.Label508.Text = Label1.Text
                    Form15.Label514.Text = Label13.Text
                    If RadioButton1.Checked = True Then
                        Form15.Label520.Text = "نقدی"
                    Else
                        Form15.Label520.Text = "حساب کاربر(کیف پول)"
                    End If
                    Form15.TextBox39.Text = TextBox1.Text
                    ' The receipt's header text comes from Form1.prisetting(0).
                    Form15.Label2.Text = Form1.prisetting(0)
                    Form15.Label5.Text = Str(Form1.hour(Form1.stationnumber)) + " :" + Str(Form1.minute(Form1.stationnumber))
                    Form15.Show()
                Case "2"
                    ' When the answer is No, neither the receipt nor its fields are touched;
                    ' everything has already been recorded.
                    If MessageBox.Show("آیا صورت حساب چاپ گردد ؟", "چاپ رسید", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                        Form15.Label511.Text = Label18.Text
                        Form15.Label506.Text = Label24.Text
                        Form15.Label515.Text = Label401.Text
                        Form15.Label517.Text = TextBox2.Text
                        Form15.Label508.Text = Label1.Text
                        Form15.Label514.Text = Label13.Text
                        If RadioButton1.Checked = True Then
                            Form15.Label520.Text = "نقدی"
                        Else
                            Form15.Label520.Text = "حساب کاربر(کیف پول)"
                        End If
                        Form15.TextBox39.Text = TextBox1.Text
                        Form15.Label2.Text = Form1.prisetting(0)
                        Form15.Label5.Text = Str(Form1.hour(Form1.stationnumber)) + " :" + Str(Form1.minute(Form1.stationnumber))
                        Form15.Show()

                    End If
            End Select
        End If

        ' The station's controls on Form1 go back to their idle state. This includes the
        ' placeholder captions, the "0" counter, the idle picture and background, the start
        ' caption on the button and a "00:00:00" clock. Its running flag, time parts and service
        ' amount in Form1's arrays are also reset to 0. A station number outside 1 to 36 matches
        ' no case, and nothing is reset.
        Select Case Form1.stationnumber

            ' Each case lists its own controls because the names do not follow the station number.
            ' Station 7 uses Button12, and station 13 uses GroupBox18. When changing a station's
            ' layout, edit its case here to match.
            Case 1
                Form1.Label1.Text = "کد مشتری "
                Form1.Label2.Text = "نام"
                Form1.Label39.Text = "0"
                Form1.PictureBox1.Image = My.Resources.khamoosh
                Form1.Button1.Text = "شروع"
                Form1.Label3.Text = "00:00:00"
                Form1.onof(1) = 0
                Form1.hour(1) = 0
                Form1.minute(1) = 0
                Form1.second(1) = 0
                Form1.khadamatv(1) = 0
                Form1.GroupBox1.BackgroundImage = My.Resources.non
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
        End Select

        ' The number shown in Form1's Label421 goes down by one each time a station is closed
        ' here.
        Form1.Label421.Text = Val(Form1.Label421.Text) - 1

        ' The station's temp file is deleted only if it exists, because DeleteFile throws when the
        ' file is missing.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\temp\" + Form1.stationnumber.ToString + ".tmp") Then
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\temp\" + Form1.stationnumber.ToString + ".tmp")
        End If

        ' Form1 is re-enabled so that it accepts input again after checkout.
        Form1.Enabled = True
        ' This clears the station's jabeja entry on Form1.
        Form1.jabeja(Form1.stationnumber) = 0

        ' medit returns to 0, so the next checkout adds services to mablagh again unless a new
        ' edited total is set.
        medit = 0
        Me.Close()
    End Sub
End Class
