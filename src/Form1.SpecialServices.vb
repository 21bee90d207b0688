' Records special-service sales and extra-controller charges by reading and rewriting plain-text
' files under Documents\Game Club. Button44_Click takes the amount in TextBox9 and, depending on
' the checked radio button, adds it to today's cash file, or to the customer's debt record and
' today's account file, or splits it between the two. It then updates the running special-services
' total and its log. The two radio handlers switch back to cash when no customer is selected, so
' the debt branches always have a customer number in TextBox8. The checkbox handlers turn a timer
' label into a rounded price and add it to today's cash file.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim info As String
    ''' <summary>
    ''' The sale amount from TextBox9, converted implicitly to Integer, so non-numeric text raises
    ''' an exception after sell.cb has been appended but before any total changes.
    ''' </summary>
    Dim mkh As Integer
    ''' <summary>
    ''' Running special-services total as read from khadamatvijeh.cb.
    ''' </summary>
    Dim khadamat2 As Integer
    ''' <summary>
    ''' Items of ListBox10 joined with commas, including a trailing comma, for the log line.
    ''' </summary>
    Dim listkharid As String

    ''' <summary>
    ''' For each item of ListBox10, the text before its first "-", prefixed with " * "; appended to
    ''' sell.cb once per sale.
    ''' </summary>
    Dim sell As String
    
    ''' <summary>
    ''' Records one special-service sale. The order matters: the purchase list is written first, and
    ''' TextBox8 is set from the selected customer before the debt branches search for it. Only
    ''' after that do the payment branch, the running total and the on-screen totals run. Each total
    ''' file follows the same pattern: create it with "0" if missing, read it, add, overwrite it.
    ''' </summary>
    Private Sub Button44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button44.Click
        ' Rejects empty, single-space and "0" amounts; any other text, including other blank or
        ' non-numeric text, passes this test.
        If TextBox9.Text <> "" And TextBox9.Text <> " " And TextBox9.Text <> "0" Then


            listkharid = ""
            sell = ""
            For ii = 0 To ListBox10.Items.Count - 1
                listkharid = listkharid + ListBox10.Items(ii) + ","
                sell = sell + " * " + ListBox10.Items(ii).ToString.Split("-")(0)
            Next

            ' Both branches leave sell after any earlier content, and the first sale creates the
            ' file. Sales are not separated by a newline, so each item's leading " * " marks where
            ' it starts; an empty ListBox10 adds nothing.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb", sell, False)
            Else
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\sell.cb", sell, True)
            End If


            ' The customer number put in TextBox8 is the record's second field plus one, added
            ' numerically because a String meets an Integer: a second field of 4 gives 5. With no
            ' selection, TextBox8 keeps whatever it held.
            If Not ComboBox2.SelectedIndex = -1 Then
                un = users(ComboBox2.SelectedIndex).Split("-")
                TextBox8.Text = un(1) + 1

            End If

            kolebedehkaran = ""
            info = TextBox1.Text
            If TextBox9.Text = "" Then
                TextBox9.Text = "0"
            End If
            mkh = TextBox9.Text


            ' Cash sale: the full amount goes to today's cash file, whose name uses unpadded year,
            ' month and day numbers.
            If RadioButton1.Checked = True Then
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
                End If
                ' Reading the file into an Integer needs it to hold a whole number; a fresh file
                ' holds "0", so the day's first sale writes just its amount.
                emrooz = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")

                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz + mkh).ToString, False)
                MessageBox.Show("با موفقیت انجام شد", "پرداخت نقدی", MessageBoxButtons.OK, MessageBoxIcon.Information)


            End If


            ' Account sale: the whole amount is added to the customer's debt and to today's
            ' account file, and an entry is appended to times.cb.
            If RadioButton2.Checked = True Then

                bedehkar = -1
                ' bedehkar.cb has no create step here, so it must already exist. The search does
                ' not stop at a match, so if several records share the number, the last one is
                ' updated and the earlier ones are written back unchanged.
                bedehi = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
                For ii = 0 To bedehi.Length - 1
                    If bedehi(ii).Split("`")(0) = TextBox8.Text Then
                        bedehkar = ii
                    End If
                Next
                ' Copying every record except the match moves the customer's record to the end of
                ' the file. Example: an empty file splits into one empty record, which is written
                ' as "~", so a first debt of 1000 for customer 5 gives "~5`1000".
                For ii = 0 To bedehi.Length - 1
                    If ii <> bedehkar Then
                        kolebedehkaran = kolebedehkaran + bedehi(ii) + "~"
                    End If
                Next
                If bedehkar <> -1 Then
                    ' The stored amount is a String; adding the Integer mkh makes VB add
                    ' numerically, so "5`3000" plus 1000 becomes "5`4000".
                    kolebedehkaran = kolebedehkaran + TextBox8.Text + "`" + (bedehi(bedehkar).Split("`")(1) + mkh).ToString

                Else
                    kolebedehkaran = kolebedehkaran + TextBox8.Text + "`" + mkh.ToString

                End If
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb", kolebedehkaran, False)


                ' Same create, read, add and overwrite steps as the cash file, applied to today's
                ' -hesab.cb file.
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb") = False Then
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb", "0", False)
                End If

                emrooz = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb")
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb", (emrooz + mkh).ToString, False)

                MessageBox.Show("با موفقیت به حساب مشتری افزوده شد", "پرداخت غیر نقدی", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' times.cb is read whole and rewritten with the new entry appended. Each entry is
                ' the customer number, a backtick, the local time with the amount text, a
                ' backtick, TextBox11's text, then "~".
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb") = False Then
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb", "", False)
                End If

                times = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb")
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb", times + TextBox8.Text + "`" + My.Computer.Clock.LocalTime.ToString + " -- Khadamat Vijeh  -- Mablagh " + mkh.ToString + " Toman" + "`" + TextBox11.Text + "~", False)

            End If


            ' Split payment: TextBox10 is the cash part, and the rest (mkh minus the cash part) is
            ' handled like an account sale. Example: a 5000 total with 2000 in cash adds 2000 to
            ' the cash file and 3000 to the debt, the account file and the times.cb entry.
            If RadioButton3.Checked = True Then


                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
                End If
                emrooz = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
                ' Val reads the leading number of TextBox10 and gives 0 for empty or non-numeric
                ' text, so such input puts the whole amount on the account. The sum is a Double,
                ' so a fractional cash part writes a fractional total, which the next Integer read
                ' of this file rounds.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz + Val(TextBox10.Text)).ToString, False)

                bedehkar = -1
                bedehi = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
                For ii = 0 To bedehi.Length - 1
                    If bedehi(ii).Split("`")(0) = TextBox8.Text Then
                        bedehkar = ii
                    End If
                Next
                For ii = 0 To bedehi.Length - 1
                    If ii <> bedehkar Then
                        kolebedehkaran = kolebedehkaran + bedehi(ii) + "~"
                    End If
                Next
                If bedehkar <> -1 Then
                    ' Nothing limits the cash part to the total: with a 5000 total and 6000 in
                    ' cash, the debt, the account total and the log entry all get -1000.
                    kolebedehkaran = kolebedehkaran + TextBox8.Text + "`" + (bedehi(bedehkar).Split("`")(1) + (mkh - Val(TextBox10.Text))).ToString


                Else
                    kolebedehkaran = kolebedehkaran + TextBox8.Text + "`" + (mkh - Val(TextBox10.Text)).ToString


                End If

                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb", kolebedehkaran, False)


                '-----------------
                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb") = False Then
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb", "0", False)
                End If
                emrooz = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb")
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb", (emrooz + (mkh - Val(TextBox10.Text))).ToString, False)
                MessageBox.Show("با موفقیت به حساب مشتری افزوده شد", "پرداخت مقداری نقدی و مابقی غیر نقدی ", MessageBoxButtons.OK, MessageBoxIcon.Information)


                If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb") = False Then
                    My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb", "", False)
                End If

                times = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb")
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\times.cb", times + TextBox8.Text + "`" + My.Computer.Clock.LocalTime.ToString + " -- Khadamat Vijeh  -- Mablagh " + (mkh - Val(TextBox10.Text)).ToString + " Toman" + "`" + TextBox11.Text + "~", False)


            End If

            ' The running total counts TextBox9's full amount whatever the payment mode. When the
            ' file is missing it is first created holding 0. Each sale is then added, logged
            ' with "~" after it and shown in ListBox7.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh.cb", "0", False)
            End If
            khadamat2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh.cb")
            khadamat2 = khadamat2 + Val(TextBox9.Text)
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh.cb", khadamat2, False)
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh-log.cb", TextBox9.Text + " Toman --- " + My.Computer.Clock.LocalTime.ToString + " ==> " + listkharid + " ==> " + TextBox11.Text + "~", True)
            ListBox7.Items.Add(TextBox9.Text + " Toman --- " + My.Computer.Clock.LocalTime.ToString + " ==> " + listkharid + " ==> " + TextBox11.Text)

            ' The three labels are refreshed from the files after the writes, so they show the
            ' stored totals; a label whose file does not exist keeps its old text.
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If


            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb") = True Then
                Label398.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-hesab.cb")
            End If

            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh.cb") = True Then
                Label418.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\khadamatvijeh.cb")
            End If


        Else
            MessageBox.Show("مبلغ خدمات وِیژه را وارد نمایید", "Game Club", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Choosing account payment with no customer selected switches back to cash, because the debt
    ''' branches need a customer number in TextBox8.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            If ComboBox2.SelectedIndex = -1 Then
                RadioButton1.Checked = True
                MessageBox.Show("ابتدا مشتری را انتخاب نمایید", "Game Club", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same guard as for RadioButton2, applied to the split payment, which also writes a debt
    ''' record.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            If ComboBox2.SelectedIndex = -1 Then
                RadioButton1.Checked = True
                MessageBox.Show("ابتدا مشتری را انتخاب نمایید", "Game Club", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Unchecking charges the extra-controller time in Label211 to today's cash, then zeroes slot
    ''' 35 of the timer arrays and the label. The label holds two numbers separated by ":". The
    ''' first is weighted by 60 and added to the second, and the sum is priced at setting(1) per 60.
    ''' </summary>
    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        If CheckBox37.Checked = False Then
            ' The Double product is stored in an Integer, which rounds it to a whole number.
            md = ((Val(Label211.Text.Split(":")(0)) * 60) + Val((Label211.Text & ":").Split(":")(1))) * (setting(1) / 60)

            ' The condition is the tens part of md (md minus its hundreds, with the units
            ' dropped). A nonzero tens digit rounds md up to the next hundred; otherwise the units
            ' are dropped, leaving whole hundreds. Example: "1:25" at 3000 gives 85*50 = 4250,
            ' whose tens part is 50, so the charge is 4300; 2005 has a tens part of 0 and becomes
            ' 2000.
            If ((10 * Int(md / 10)) - (100 * Int(md / 100))) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))
            Else
                md = 100 * Int(md / 100)
            End If

            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            ' Adds the rounded charge to today's cash file with the same create, read, add and
            ' overwrite steps as a cash sale.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)

            ' Zeroing slot 35's counters and the label resets this slot before it is charged
            ' again.
            hour2(35) = 0
            minute2(35) = 0
            second2(35) = 0
            Label211.Text = "0"
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same charge and reset as CheckBox37_CheckedChanged, using Label173 and slot 27. For example,
    ''' "0:41" at 3000 gives 41*50 = 2050, whose tens part is 50, so 2100 is charged.
    ''' </summary>
    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        If CheckBox29.Checked = False Then
            md = ((Val(Label173.Text.Split(":")(0)) * 60) + Val((Label173.Text & ":").Split(":")(1))) * (setting(1) / 60)

            If ((10 * Int(md / 10)) - (100 * Int(md / 100))) >= 1 Then
                md = (10 * Int(md / 10)) + 100 - ((10 * Int(md / 10)) - (100 * Int(md / 100)))

            Else
                md = 100 * Int(md / 100)

            End If
            MessageBox.Show("هزینه دسته اضافه به مقدار   " + md.ToString + "  تومان می باشد و به صندوق افزوده شد", "هزینه دسته اضافه", MessageBoxButtons.OK, MessageBoxIcon.Information)
            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = False Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", "0", False)
            End If
            emrooz5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb", (emrooz5 + md).ToString, False)

            hour2(27) = 0
            minute2(27) = 0
            second2(27) = 0
            Label173.Text = "0"


            If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb") = True Then
                Label397.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\" + My.Computer.Clock.LocalTime.Year.ToString + "-" + My.Computer.Clock.LocalTime.Month.ToString + "-" + My.Computer.Clock.LocalTime.Day.ToString + "-naghd.cb")
            End If
        End If
    End Sub
    Friend WithEvents CheckBox29 As System.Windows.Forms.CheckBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
End Class
