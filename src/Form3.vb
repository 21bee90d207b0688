' Computes the amount due for one club station when its session is closed. Form3_Load does all the
' work, reading shared state on Form1 (stationnumber, per-station arrays, rate strings and the
' labels of the chosen station) and two "~"-separated files from the user's Documents folder. The
' order is fixed: first the rate list `sett` is picked from the station's device type, then the
' customer's debt and VIP entries are looked up, then the time charge is worked out from `sett`
' and rounded. Services and a Label5 amount are added, the prepayment is subtracted, the transfer
' amount is added, and an optional rounding to 500 is applied last. Each step writes its result
' into form labels, and later steps read those labels back through Val.
Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens. Form1.stationnumber must already hold a value from 1 to 36,
    ''' because it indexes every per-station array and picks the Select Case branch below.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' License checks come first, so controls are already disabled before any values are filled
        ' in. "basic" locks the services box (TextBox2) and Button5, and "demo" locks the whole
        ' GroupBox1.
        If Form1.lice = "basic" Then
            TextBox2.Enabled = False
            Button5.Enabled = False
        End If


        If Form1.lice = "demo" Then
            GroupBox1.Enabled = False
        End If


        If Form1.debp = "1" Then
            Button4.Visible = False
        End If


        ' -1 means no debt record matched yet. The lookup loops below replace it with the index
        ' into `bedehi` of the last matching record.
        bedehkar = -1
        TextBox1.Text = Form1.khadamatvinf(Form1.stationnumber)
        ' If a note is stored for the station, it is shown in a modal box before any calculation,
        ' so loading does not go on until the user closes it.
        If Form1.note(Form1.stationnumber) <> "" Then
            System.Windows.Forms.MessageBox.Show(Form1.note(Form1.stationnumber), "یادآوری", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)

        End If
        ' Picks the "~"-separated rate list for the station's device type. The built-in names map
        ' to setting1 to setting8. Each of the four custom entries carries its device name at
        ' field index 11, so a custom entry whose name equals a built-in one overwrites the
        ' earlier choice; the last match wins.
        If Form1.console(Form1.stationnumber) = "PS 3" Then
            sett = Form1.setting1.Split("~")
        End If
        If Form1.console(Form1.stationnumber) = "PS 4" Then
            sett = Form1.setting2.Split("~")
        End If
        If Form1.console(Form1.stationnumber) = "Xbox 360" Then
            sett = Form1.setting3.Split("~")
        End If
        If Form1.console(Form1.stationnumber) = "Xbox one" Then
            sett = Form1.setting4.Split("~")
        End If
        If Form1.console(Form1.stationnumber) = "بیلیارد" Then
            sett = Form1.setting5.Split("~")
        End If
        If Form1.console(Form1.stationnumber) = "فوتبال دستی" Then
            sett = Form1.setting6.Split("~")
        End If
        If Form1.console(Form1.stationnumber) = "پینگ پنگ" Then
            sett = Form1.setting7.Split("~")
        End If
        If Form1.console(Form1.stationnumber) = "VR" Then
            sett = Form1.setting8.Split("~")
        End If
        ' Each custom entry is split twice, once for the name test and once for the assignment.
        ' Every customs(k) must have at least 12 fields, or index 11 throws.
        If Form1.console(Form1.stationnumber) = Form1.customs(0).Split("~")(11) Then
            sett = Form1.customs(0).Split("~")
        End If
        If Form1.console(Form1.stationnumber) = Form1.customs(1).Split("~")(11) Then
            sett = Form1.customs(1).Split("~")
        End If
        If Form1.console(Form1.stationnumber) = Form1.customs(2).Split("~")(11) Then
            sett = Form1.customs(2).Split("~")
        End If
        If Form1.console(Form1.stationnumber) = Form1.customs(3).Split("~")(11) Then
            sett = Form1.customs(3).Split("~")
        End If
        Me.Text = "پرداخت دستگاه شماره " & Form1.stationnumber.ToString
        ' Both files are read whole and split on "~". Each `bedehi` record is itself
        ' "`"-separated: field 0 is the key matched against the customer label, and field 1 is the
        ' amount shown in Label7. Split always returns at least one element, so an empty file
        ' still gives one empty record.
        bedehi = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\bedehkar.cb").Split("~")
        vijeh = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\vijeh.cb").Split("~")
        ' Label16 holds the station's prepayment. It is read back with Val near the end and
        ' subtracted from the total.
        Label16.Text = CType(Form1.pishpardakht(Form1.stationnumber), String)
        Label18.Text = Form1.console(Form1.stationnumber)
        ' A blank services value is normalised to "0" before the Select below copies it into
        ' TextBox2, so TextBox2 never starts out empty.
        If Form1.khadamatv(Form1.stationnumber) = "" Then
            Form1.khadamatv(Form1.stationnumber) = "0"
        End If
        ' Every station has its own set of Form1 labels: one holds the category (`daste`), and a
        ' pair holds the text that is joined into Label3. The label numbers do not follow a single
        ' pattern (compare cases 6 and 7, or 25 and 32), so a new station needs its own case. If
        ' stationnumber is outside 1 to 36, no case runs and `daste` keeps its previous value.
        Select Case Form1.stationnumber
            Case 1
                ' Shown in case 1; every case follows the same steps. `daste` takes the category
                ' text, Label3 becomes "<Label2> - <Label1>", and the services amount comes from
                ' khadamatv at the same index.
                daste = Form1.Label39.Text
                Label3.Text = Form1.Label2.Text & " - " & Form1.Label1.Text
                TextBox2.Text = Form1.khadamatv(1)
                ' The loop has no Exit For, so when several records share a key, the last one sets
                ' Label7 and `bedehkar`. The customer label must contain at least three
                ' space-separated words, or Split(" ")(2) throws. Doubled spaces count as empty
                ' words.
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label1.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 2
                daste = Form1.Label13.Text
                Label3.Text = Form1.Label23.Text & " - " & Form1.Label24.Text
                TextBox2.Text = Form1.khadamatv(2)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label24.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 3
                daste = Form1.Label25.Text
                Label3.Text = Form1.Label35.Text & " - " & Form1.Label36.Text
                TextBox2.Text = Form1.khadamatv(3)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label36.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 4
                daste = Form1.Label37.Text
                Label3.Text = Form1.Label47.Text & " - " & Form1.Label48.Text
                TextBox2.Text = Form1.khadamatv(4)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label48.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 5
                daste = Form1.Label49.Text
                Label3.Text = Form1.Label59.Text & " - " & Form1.Label60.Text
                TextBox2.Text = Form1.khadamatv(5)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label60.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 6
                daste = Form1.Label61.Text
                Label3.Text = Form1.Label71.Text & " - " & Form1.Label72.Text
                TextBox2.Text = Form1.khadamatv(6)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label72.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 7
                daste = Form1.Label133.Text
                Label3.Text = Form1.Label143.Text & " - " & Form1.Label144.Text
                TextBox2.Text = Form1.khadamatv(7)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label144.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 8
                daste = Form1.Label121.Text
                Label3.Text = Form1.Label131.Text & " - " & Form1.Label132.Text
                TextBox2.Text = Form1.khadamatv(8)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label132.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 9
                daste = Form1.Label109.Text
                Label3.Text = Form1.Label119.Text & " - " & Form1.Label120.Text
                TextBox2.Text = Form1.khadamatv(9)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label120.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 10
                daste = Form1.Label97.Text
                Label3.Text = Form1.Label107.Text & " - " & Form1.Label108.Text
                TextBox2.Text = Form1.khadamatv(10)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label108.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            ' The steps are the same as in case 1. Only the Form1 labels and the khadamatv index
            ' change.
            Case 11
                daste = Form1.Label85.Text
                Label3.Text = Form1.Label95.Text & " - " & Form1.Label96.Text
                TextBox2.Text = Form1.khadamatv(11)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label96.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 12
                daste = Form1.Label73.Text
                Label3.Text = Form1.Label83.Text & " - " & Form1.Label84.Text
                TextBox2.Text = Form1.khadamatv(12)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label84.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 13
                daste = Form1.Label205.Text
                Label3.Text = Form1.Label215.Text & " - " & Form1.Label216.Text
                TextBox2.Text = Form1.khadamatv(13)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label216.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 14
                daste = Form1.Label193.Text
                Label3.Text = Form1.Label203.Text & " - " & Form1.Label204.Text
                TextBox2.Text = Form1.khadamatv(14)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label204.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 15
                daste = Form1.Label181.Text
                Label3.Text = Form1.Label191.Text & " - " & Form1.Label192.Text
                TextBox2.Text = Form1.khadamatv(15)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label192.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 16
                daste = Form1.Label169.Text
                Label3.Text = Form1.Label179.Text & " - " & Form1.Label180.Text
                TextBox2.Text = Form1.khadamatv(16)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label180.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 17
                daste = Form1.Label157.Text
                Label3.Text = Form1.Label167.Text & " - " & Form1.Label168.Text
                TextBox2.Text = Form1.khadamatv(17)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label168.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 18
                daste = Form1.Label145.Text
                Label3.Text = Form1.Label155.Text & " - " & Form1.Label156.Text
                TextBox2.Text = Form1.khadamatv(18)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label156.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 19
                daste = Form1.Label277.Text
                Label3.Text = Form1.Label287.Text & " - " & Form1.Label288.Text
                TextBox2.Text = Form1.khadamatv(19)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label288.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 20
                daste = Form1.Label265.Text
                Label3.Text = Form1.Label275.Text & " - " & Form1.Label276.Text
                TextBox2.Text = Form1.khadamatv(20)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label276.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 21
                daste = Form1.Label253.Text
                Label3.Text = Form1.Label263.Text & " - " & Form1.Label264.Text
                TextBox2.Text = Form1.khadamatv(21)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label264.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 22
                daste = Form1.Label241.Text
                Label3.Text = Form1.Label251.Text & " - " & Form1.Label252.Text
                TextBox2.Text = Form1.khadamatv(22)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label252.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 23
                daste = Form1.Label229.Text
                Label3.Text = Form1.Label239.Text & " - " & Form1.Label240.Text
                TextBox2.Text = Form1.khadamatv(23)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label240.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 24
                daste = Form1.Label217.Text
                Label3.Text = Form1.Label227.Text & " - " & Form1.Label228.Text
                TextBox2.Text = Form1.khadamatv(24)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label228.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            ' From station 25 on, the labels are no longer spaced twelve numbers apart, so each
            ' case's label numbers have to be checked on Form1 itself.
            Case 25
                daste = Form1.Label351.Text
                Label3.Text = Form1.Label359.Text & " - " & Form1.Label360.Text
                TextBox2.Text = Form1.khadamatv(25)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label360.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 26
                daste = Form1.Label341.Text
                Label3.Text = Form1.Label349.Text & " - " & Form1.Label350.Text
                TextBox2.Text = Form1.khadamatv(26)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label350.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 27
                daste = Form1.Label331.Text
                Label3.Text = Form1.Label339.Text & " - " & Form1.Label340.Text
                TextBox2.Text = Form1.khadamatv(27)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label340.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 28
                daste = Form1.Label321.Text
                Label3.Text = Form1.Label329.Text & " - " & Form1.Label330.Text
                TextBox2.Text = Form1.khadamatv(28)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label330.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 29
                daste = Form1.Label311.Text
                Label3.Text = Form1.Label319.Text & " - " & Form1.Label320.Text
                TextBox2.Text = Form1.khadamatv(29)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label320.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 30
                daste = Form1.Label301.Text
                Label3.Text = Form1.Label309.Text & " - " & Form1.Label310.Text
                TextBox2.Text = Form1.khadamatv(30)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label310.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 31
                daste = Form1.Label291.Text
                Label3.Text = Form1.Label299.Text & " - " & Form1.Label300.Text
                TextBox2.Text = Form1.khadamatv(31)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label300.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            ' Cases 32 to 36 reuse the same pattern with scattered label numbers. The label whose
            ' third word is the debt key is always the second one joined into Label3.
            Case 32
                daste = Form1.Label247.Text
                Label3.Text = Form1.Label289.Text & " - " & Form1.Label290.Text
                TextBox2.Text = Form1.khadamatv(32)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label290.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 33
                daste = Form1.Label187.Text
                Label3.Text = Form1.Label235.Text & " - " & Form1.Label237.Text
                TextBox2.Text = Form1.khadamatv(33)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label237.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 34
                daste = Form1.Label127.Text
                Label3.Text = Form1.Label175.Text & " - " & Form1.Label177.Text
                TextBox2.Text = Form1.khadamatv(34)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label177.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 35
                daste = Form1.Label67.Text
                Label3.Text = Form1.Label115.Text & " - " & Form1.Label117.Text
                TextBox2.Text = Form1.khadamatv(35)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label117.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
            Case 36
                daste = Form1.Label4.Text
                Label3.Text = Form1.Label55.Text & " - " & Form1.Label57.Text
                TextBox2.Text = Form1.khadamatv(36)
                For i As Integer = 0 To bedehi.Length - 1
                    If bedehi(i).Split("`")(0) = Form1.Label57.Text.Split(" ")(2) Then
                        Label7.Text = bedehi(i).Split("`")(1)
                        bedehkar = i
                    End If
                Next
        End Select
        ' Label3 equal to this exact fixed text (which ends in customer code 0) stands for no
        ' customer. Any other text selects RadioButton2. Because this is an exact comparison, any
        ' change to the label format on Form1 breaks it.
        If Label3.Text <> "نام :  - کد مشتری 0" Then
            RadioButton2.Checked = True
        End If
        ' A transfer amount above zero is shown in Label1 and added at the very end. When it is
        ' zero or negative, Label1 keeps whatever text it already had, and Val of that text is
        ' still added later.
        If Form1.jabeja(Form1.stationnumber) > 0 Then
            Label1.Visible = True
            Label6.Visible = True
            Label1.Text = CType(Form1.jabeja(Form1.stationnumber), String)
        End If
        ' A debt amount stored with a minus sign is shown in Label23 with the minus changed to
        ' plus, and Label7 is set to a fixed word in its place. Any "-" anywhere in the text
        ' triggers this.
        If Label7.Text.Contains("-") Then
            Label23.Text = Label7.Text.Replace("-", "+")
            Label7.Text = "ندارد"
        End If
        Label24.Text = daste
        ' `daste` selects which field of `sett` is the hourly rate: "0"→0, "1"→7, "2"→8, "3"→9,
        ' "4"→10, "8-ball"→9, "snoker"→10. A VIP customer always uses field 2, whatever the
        ' category. If `daste` matches no case, no charge is computed in this Select.
        Select Case daste
            Case "0"
                ' The VIP test compares the 8th space-separated word of Label3 (index 7) with each
                ' `vijeh` entry. Each pass that does not match sets the normal rate, and a match
                ' sets the VIP rate and stops the loop. So the result is the VIP rate if any entry
                ' matches and the normal rate otherwise. Since `vijeh` always has at least one
                ' element, `mablagh` is always assigned.
                If Label3.Text <> "نام :  - کد مشتری 0" Then
                    For x As Integer = 0 To vijeh.Length - 1

                        If Label3.Text.Split(" ")(7) = vijeh(x) Then
                            Label10.Visible = True
                            ' Total minutes times the hourly rate divided by 60. For example, 1 h
                            ' 30 min at a rate of 12000 gives 90 × 200 = 18000. `sett` holds
                            ' strings, so the division relies on implicit numeric conversion, and
                            ' a non-numeric field throws.
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(2) / 60)))
                            Exit For
                        Else
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(0) / 60)))
                        End If
                    Next
                Else
                    mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(0) / 60)))

                End If
                ' The left side is the tens part of the amount (0 to 90). If the tens digit is not
                ' zero, the amount rounds up to the next hundred: 18350 gives 18350 + 100 − 50 =
                ' 18400. Otherwise it drops to the hundred below, so 18305 gives 18300. Units
                ' alone never round up.
                If 10 * Int(mablagh / 10) - 100 * Int(mablagh / 100) >= 1 Then

                    mablagh = 10 * Int(mablagh / 10) + 100 - ((10 * Int(mablagh / 10)) - 100 * Int(mablagh / 100))
                Else
                    mablagh = 100 * Int(mablagh / 100)
                End If
                ' `hdas` is subtracted from the rounded time charge only. Label401 shows the
                ' result, and services and Label5 are then added on top.
                Label401.Text = mablagh - hdas
                ' Val reads only the leading number of each text and gives 0 for text that does
                ' not start with a number, so a blank or non-numeric services box adds nothing
                ' instead of throwing.
                Label13.Text = Val(TextBox2.Text) + Val(Label401.Text) + Val(Label5.Text)
            Case "1"
                If Label3.Text <> "نام :  - کد مشتری 0" Then
                    For x As Integer = 0 To vijeh.Length - 1

                        If Label3.Text.Split(" ")(7) = vijeh(x) Then
                            Label10.Visible = True
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(2) / 60)))
                            Exit For
                        Else
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(7) / 60)))
                        End If
                    Next
                Else
                    mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(7) / 60)))

                End If
                If 10 * Int(mablagh / 10) - 100 * Int(mablagh / 100) >= 1 Then

                    mablagh = 10 * Int(mablagh / 10) + 100 - ((10 * Int(mablagh / 10)) - 100 * Int(mablagh / 100))
                Else
                    mablagh = 100 * Int(mablagh / 100)
                End If
                Label401.Text = mablagh - hdas
                Label13.Text = Val(TextBox2.Text) + Val(Label401.Text) + Val(Label5.Text)
            ' Same flow as case "0", with `sett` field 8 as the normal rate.
            Case "2"
                If Label3.Text <> "نام :  - کد مشتری 0" Then
                    For x As Integer = 0 To vijeh.Length - 1

                        If Label3.Text.Split(" ")(7) = vijeh(x) Then
                            Label10.Visible = True
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(2) / 60)))
                            Exit For
                        Else
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(8) / 60)))
                        End If
                    Next
                Else
                    mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(8) / 60)))

                End If
                If 10 * Int(mablagh / 10) - 100 * Int(mablagh / 100) >= 1 Then

                    mablagh = 10 * Int(mablagh / 10) + 100 - ((10 * Int(mablagh / 10)) - 100 * Int(mablagh / 100))
                Else
                    mablagh = 100 * Int(mablagh / 100)
                End If
                Label401.Text = mablagh - hdas
                Label13.Text = Val(TextBox2.Text) + Val(Label401.Text) + Val(Label5.Text)
            Case "3"
                If Label3.Text <> "نام :  - کد مشتری 0" Then
                    For x As Integer = 0 To vijeh.Length - 1

                        If Label3.Text.Split(" ")(7) = vijeh(x) Then
                            Label10.Visible = True
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(2) / 60)))
                            Exit For
                        Else
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(9) / 60)))
                        End If
                    Next
                Else
                    mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(9) / 60)))

                End If
                If 10 * Int(mablagh / 10) - 100 * Int(mablagh / 100) >= 1 Then

                    mablagh = 10 * Int(mablagh / 10) + 100 - ((10 * Int(mablagh / 10)) - 100 * Int(mablagh / 100))
                Else
                    mablagh = 100 * Int(mablagh / 100)
                End If
                Label401.Text = mablagh - hdas
                Label13.Text = Val(TextBox2.Text) + Val(Label401.Text) + Val(Label5.Text)
            Case "4"
                If Label3.Text <> "نام :  - کد مشتری 0" Then
                    For x As Integer = 0 To vijeh.Length - 1

                        If Label3.Text.Split(" ")(7) = vijeh(x) Then
                            Label10.Visible = True
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(2) / 60)))
                            Exit For
                        Else
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(10) / 60)))
                        End If
                    Next
                Else
                    mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(10) / 60)))

                End If
' The `en` label is the shared target for the VIP match in the "8-ball" and "snoker" branches.
' Rounding and totals run from here, and control then leaves the Select.
en:
                If 10 * Int(mablagh / 10) - 100 * Int(mablagh / 100) >= 1 Then

                    mablagh = 10 * Int(mablagh / 10) + 100 - ((10 * Int(mablagh / 10)) - 100 * Int(mablagh / 100))
                Else
                    mablagh = 100 * Int(mablagh / 100)
                End If
                Label401.Text = mablagh - hdas
                Label13.Text = Val(TextBox2.Text) + Val(Label401.Text) + Val(Label5.Text)
            Case "8-ball"
                If Label3.Text <> "نام :  - کد مشتری 0" Then
                    For x As Integer = 0 To vijeh.Length - 1

                        If Label3.Text.Split(" ")(7) = vijeh(x) Then
                            Label10.Visible = True
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(2) / 60)))
                            ' A VIP match jumps to `en` in the "4" branch. This leaves the loop
                            ' and skips the rest of this branch. The steps at `en` are the same as
                            ' the ones below, so the result is unchanged.
                            GoTo en
                        Else
                            ' A non-VIP "8-ball" customer is charged with field 9, the same rate
                            ' field as category "3".
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(9) / 60)))
                        End If
                    Next
                Else
                    mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(9) / 60)))

                End If
                If 10 * Int(mablagh / 10) - 100 * Int(mablagh / 100) >= 1 Then

                    mablagh = 10 * Int(mablagh / 10) + 100 - ((10 * Int(mablagh / 10)) - 100 * Int(mablagh / 100))
                Else
                    mablagh = 100 * Int(mablagh / 100)
                End If
                Label401.Text = mablagh - hdas
                Label13.Text = Val(TextBox2.Text) + Val(Label401.Text) + Val(Label5.Text)
            Case "snoker"
                If Label3.Text <> "نام :  - کد مشتری 0" Then
                    For x As Integer = 0 To vijeh.Length - 1

                        If Label3.Text.Split(" ")(7) = vijeh(x) Then
                            Label10.Visible = True
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(2) / 60)))
                            ' As in "8-ball": a VIP match finishes at `en`. A normal "snoker"
                            ' customer uses field 10, the same as category "4".
                            GoTo en
                        Else
                            mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(10) / 60)))
                        End If
                    Next
                Else
                    mablagh = ((((Form1.hour(Form1.stationnumber) * 60) + Form1.minute(Form1.stationnumber)) * (sett(10) / 60)))

                End If
                If 10 * Int(mablagh / 10) - 100 * Int(mablagh / 100) >= 1 Then

                    mablagh = 10 * Int(mablagh / 10) + 100 - ((10 * Int(mablagh / 10)) - 100 * Int(mablagh / 100))
                Else
                    mablagh = 100 * Int(mablagh / 100)
                End If
                Label401.Text = mablagh - hdas
                Label13.Text = Val(TextBox2.Text) + Val(Label401.Text) + Val(Label5.Text)
        End Select
        ' The prepayment is subtracted after all categories. With a prepayment of 5000 and a total
        ' of 23400, Label13 becomes 18400. A total below zero is shown in red on the next line.
        Label13.Text = Val(Label13.Text) - Val(Label16.Text)
        ' The colour is set before the transfer amount is added and before the 500 rounding below,
        ' so it reflects the total at this point only.
        If Val(Label13.Text) < 0 Then Label13.ForeColor = Color.Red Else Label13.ForeColor = Color.Green
        ' With rondset "0", the transfer amount is added as it is. Otherwise the time charge and
        ' the total each have the transfer added and are then rounded down to a multiple of 500.
        ' For example, 23750 becomes 500 × Int(47.5) = 23500, so up to 499 can be dropped.
        If Form1.rondset = "0" Then
            mablagh = mablagh + Val(Label1.Text)
            Label13.Text = Val(Label1.Text) + Val(Label13.Text)
        Else
            mablagh = 500 * Int((mablagh + Val(Label1.Text)) / 500)
            Label13.Text = 500 * Int((Val(Label1.Text) + Val(Label13.Text)) / 500)
        End If
        ' Str puts a leading space in front of non-negative numbers, so 2 hours 30 minutes shows
        ' as " 2 : 30".
        Label26.Text = Str(Form1.hour(Form1.stationnumber)) + " :" + Str(Form1.minute(Form1.stationnumber))

    End Sub
End Class
