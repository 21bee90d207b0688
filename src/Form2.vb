' Runs the dialog that starts a session on one numbered station of Form1's board. Load configures
' the controls from Form1's per-station, licence and custom-device state and from the customer
' file, then preselects a device. Button1_Click writes the device, customer, player mode and time
' preset back into Form1's arrays, into that station's panel and into a per-station temp file. The
' customer code in TextBox1 and the selection in ComboBox1 are tied together by subtracting 101
' from a code to get a list index. Form1.stationnumber must be set before Load runs, and Cancel,
' Escape and a successful Start each set Form1.Enabled back to True.
''' <summary>
''' Form2 holds no session data of its own beyond three fields. Everything else it reads or writes
''' lives on Form1: shconsoles, customs, lice, stationnumber, dc, dcstate, cnames, console,
''' pishpardakht, onof, hour and minute. A rename or change of index base in any of those arrays on
''' Form1 has to be mirrored here.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Raw customer records from users.cb, one per "~"-separated slot. Slot 0 is never listed in
    ''' ComboBox1. Each slot is split again on "-": field 0 is the display name and field 1 is the
    ''' numeric source of the customer code.
    ''' </summary>
    Dim users() As String
    ''' <summary>
    ''' Scratch holder for the last record split on "-". Load and ComboBox1_SelectedIndexChanged
    ''' both overwrite it, so its contents only mean something right after one of those assignments.
    ''' </summary>
    Dim un() As String
    ''' <summary>
    ''' Text typed into the search prompt; it is only read inside PictureBox344_Click.
    ''' </summary>
    Dim search As String
    ''' <summary>
    ''' The order of steps matters. Visibility, custom captions, licence locks, heading, customer
    ''' list and default mode are set first, and the device preselection comes last. The
    ''' preselection's CheckedChanged side effect on ComboBox2 must run after the default mode has
    ''' been set, or the default would overwrite it.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' shconsoles is indexed 1 to 12 in the same order as the dc codes 0 to 11, so
        ' shconsoles(k) governs the button that dc value k - 1 preselects. Index 1 is
        ' RadioButton3, 2 is RadioButton2, 3 is RadioButton1 and 4 is RadioButton4. Indexes 5 to
        ' 12 map straight onto RadioButton5 to RadioButton12.
        RadioButton3.Visible = Form1.shconsoles(1)
        RadioButton2.Visible = Form1.shconsoles(2)
        RadioButton1.Visible = Form1.shconsoles(3)
        RadioButton4.Visible = Form1.shconsoles(4)
        RadioButton5.Visible = Form1.shconsoles(5)
        RadioButton6.Visible = Form1.shconsoles(6)
        RadioButton7.Visible = Form1.shconsoles(7)
        RadioButton8.Visible = Form1.shconsoles(8)
        RadioButton9.Visible = Form1.shconsoles(9)
        RadioButton10.Visible = Form1.shconsoles(10)
        RadioButton11.Visible = Form1.shconsoles(11)
        RadioButton12.Visible = Form1.shconsoles(12)
        ' Each customs entry is a "~"-separated record whose field 11 is the caption of one of the
        ' four user-defined devices. An entry with fewer than 12 fields throws
        ' IndexOutOfRangeException, and Load stops before the customer list is read. Start reads
        ' the same field again, so the stored console name equals the caption staff saw.
        RadioButton9.Text = Form1.customs(0).Split("~")(11)
        RadioButton10.Text = Form1.customs(1).Split("~")(11)
        RadioButton11.Text = Form1.customs(2).Split("~")(11)
        RadioButton12.Text = Form1.customs(3).Split("~")(11)
        ' With lice "demo", disabling GroupBox1 also disables CheckBox1 inside it, so the
        ' designer's checked state keeps the session on walk-in code 0. The device stays on
        ' whatever Load preselects, and the mode stays on whatever that preselection's handler
        ' picks.
        If Form1.lice = "demo" Then
            GroupBox2.Enabled = False
            ComboBox2.Enabled = False
            GroupBox1.Enabled = False
        End If
        ' With "basic", only the four console buttons stay enabled. Disabling a button does not
        ' uncheck it, so the preselection further down can still land on one of these, and Start
        ' will use it.
        If Form1.lice = "basic" Then
            RadioButton5.Enabled = False
            RadioButton6.Enabled = False
            RadioButton7.Enabled = False
            RadioButton8.Enabled = False
            RadioButton9.Enabled = False
            RadioButton10.Enabled = False
            RadioButton11.Enabled = False
            RadioButton12.Enabled = False
        End If
        ' With "pro", only the four custom devices are locked. Any lice value other than the three
        ' tested leaves every button enabled. The three checks are separate Ifs on distinct
        ' strings, so at most one of them applies.
        If Form1.lice = "pro" Then
            RadioButton9.Enabled = False
            RadioButton10.Enabled = False
            RadioButton11.Enabled = False
            RadioButton12.Enabled = False
        End If
        ' Replaces the designer heading, which was written for station 1, with the same prefix
        ' followed by the current station number.
        Label1.Text = "دستگاه شماره " & Form1.stationnumber.ToString
        ' Reads the whole customer file from the user's Documents folder each time the dialog
        ' opens. A missing file or folder throws here, after the radio and licence setup has
        ' already run. Splitting on "~" turns each record into one users slot.
        users = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\users.cb").Split("~")
        Dim z As Integer
        ' The loop starts at 1, so users(0) is never listed. With a file holding slots 0 to 3,
        ' ComboBox1 gets three names, and index i shows the name from users(i + 1). A file with no
        ' "~" yields one slot, and the loop adds nothing.
        For z = 1 To users.Length - 1
            un = users(z).Split("-")
            ' Only field 0 is listed, and a slot without "-" still has a field 0, so it lists
            ' normally. ComboBox1 is a DropDownList, so its SelectedItem is always one of these
            ' names or Nothing.
            ComboBox1.Items.Add(un(0))
        Next
        ' Sets the default player mode to the first item, "1", before the device preselection
        ' below. The device radio handlers then overwrite it; if this line ran after them, it
        ' would undo their choice. RadioButton9 to RadioButton12 have no handler, so a
        ' custom-device preselection keeps "1".
        ComboBox2.SelectedIndex = 0

        ' When dcstate is "0", the preselection comes from the shared Form1.dc. Any other value
        ' takes it from this station's own cnames record.
        If Form1.dcstate = "0" Then
            ' dc codes 0 to 3 are ordered PS 3, PS 4, 360, Xbox One, which is not the RadioButton1
            ' to RadioButton4 order; codes 4 to 11 map onto RadioButton5 to RadioButton12. A dc
            ' outside 0 to 11 checks nothing, and Start then leaves console(station) and the panel
            ' background as they were. Checked can be set on a hidden or disabled button, so this
            ' choice is not filtered by the visibility and licence settings above.
            Select Case Form1.dc
                Case 0
                    RadioButton3.Checked = True
                Case 1
                    RadioButton2.Checked = True
                Case 2
                    RadioButton1.Checked = True
                Case 3
                    RadioButton4.Checked = True
                Case 4
                    RadioButton5.Checked = True
                Case 5
                    RadioButton6.Checked = True
                Case 6
                    RadioButton7.Checked = True
                Case 7
                    RadioButton8.Checked = True
                Case 8
                    ' Cases 8 to 11 pick the custom devices, which have no CheckedChanged handler,
                    ' so ComboBox2 stays at index 0 from the earlier default.
                    RadioButton9.Checked = True
                Case 9
                    RadioButton10.Checked = True
                Case 10
                    RadioButton11.Checked = True
                Case 11
                    RadioButton12.Checked = True
            End Select
        Else
            ' Field 1 of the station's "`"-separated cnames record holds the same 0 to 11 code as
            ' dc. The field is a String compared against Integer cases, so with Option Strict off
            ' it is converted to a number, and "2" selects RadioButton1. A non-numeric field
            ' throws InvalidCastException, and a record without "`" throws
            ' IndexOutOfRangeException.
            Select Case Form1.cnames(Form1.stationnumber).Split("`")(1)
                Case 0
                    ' The code-to-button mapping repeats the dc branch case for case, so a change
                    ' to one list must be copied to the other.
                    RadioButton3.Checked = True
                Case 1
                    RadioButton2.Checked = True
                Case 2
                    RadioButton1.Checked = True
                Case 3
                    RadioButton4.Checked = True
                Case 4
                    RadioButton5.Checked = True
                Case 5
                    RadioButton6.Checked = True
                Case 6
                    RadioButton7.Checked = True
                Case 7
                    RadioButton8.Checked = True
                Case 8
                    RadioButton9.Checked = True
                Case 9
                    RadioButton10.Checked = True
                Case 10
                    RadioButton11.Checked = True
                Case 11
                    RadioButton12.Checked = True
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Turns the chosen name into a code in TextBox1. It reads users(SelectedIndex) and adds one to
    ''' its field 1. Start and the Enter handler turn a code back into an index by subtracting 101,
    ''' so the round trip lands on the same index only when field 1 of users(i) is 100 + i.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        un = users(ComboBox1.SelectedIndex).Split("-")
        ' un(1) is a String and 1 is an Integer, so with Option Strict off, + adds numerically:
        ' "104" gives 105, not "1041". A non-numeric field throws InvalidCastException, and a
        ' record without "-" throws IndexOutOfRangeException. Writing TextBox1.Text raises its
        ' TextChanged handler, which then cleans the new value.
        TextBox1.Text = un(1) + 1
    End Sub
    ''' <summary>
    ''' Validates the code, then commits the session in three stages. First come Form1's per-station
    ''' arrays, then the station's panel on Form1, and last the time preset, session counter and
    ''' temp file.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' VB ranks Not above And above Or, so this reads (code - 101 >= 0 And Not code - 101 >=
        ' Count) Or text = "0". A registered code must lie in 101 to 100 + Count, for example 101
        ' to 105 for five names, and the exact text "0" is the walk-in case. Val turns blank or
        ' non-numeric text into 0, so a cleared box fails both tests and shows the error.
        If Val(TextBox1.Text) - 100 - 1 >= 0 And Not Val(TextBox1.Text) - 100 - 1 >= ComboBox1.Items.Count Or TextBox1.Text = "0" Then
            ' Walk-in code 0 skips the selection. For a registered code, changing SelectedIndex
            ' raises ComboBox1_SelectedIndexChanged, which rewrites TextBox1 from users before the
            ' panel labels below read it.
            If CDbl(TextBox1.Text) <> 0 Then _
                ComboBox1.SelectedIndex = Val(TextBox1.Text) - 100 - 1
            ' TextBox2 is hidden, and its TextChanged handler keeps it numeric, so pishpardakht
            ' receives "0" unless something else has set the box.
            Form1.pishpardakht(Form1.stationnumber) = TextBox2.Text
            ' Stores a display name, not the button's caption: RadioButton1's caption is "360",
            ' but its stored name is "Xbox 360". These twelve Ifs are not exclusive in code, but
            ' all twelve buttons share GroupBox2, so at most one is checked and at most one
            ' assignment runs.
            If RadioButton1.Checked Then Form1.console(Form1.stationnumber) = "Xbox 360"
            If RadioButton2.Checked Then Form1.console(Form1.stationnumber) = "PS 4"
            If RadioButton3.Checked Then Form1.console(Form1.stationnumber) = "PS 3"
            If RadioButton4.Checked Then Form1.console(Form1.stationnumber) = "Xbox one"
            If RadioButton5.Checked Then Form1.console(Form1.stationnumber) = "بیلیارد"
            If RadioButton6.Checked Then Form1.console(Form1.stationnumber) = "فوتبال دستی"
            If RadioButton7.Checked Then Form1.console(Form1.stationnumber) = "پینگ پنگ"
            If RadioButton8.Checked Then Form1.console(Form1.stationnumber) = "VR"
            ' Custom devices store field 11 of their customs record, the same text Load put on the
            ' button, so console(station) matches what staff chose.
            If RadioButton9.Checked Then Form1.console(Form1.stationnumber) = Form1.customs(0).Split("~")(11)
            If RadioButton10.Checked Then Form1.console(Form1.stationnumber) = Form1.customs(1).Split("~")(11)
            If RadioButton11.Checked Then Form1.console(Form1.stationnumber) = Form1.customs(2).Split("~")(11)
            If RadioButton12.Checked Then Form1.console(Form1.stationnumber) = Form1.customs(3).Split("~")(11)

            ' Re-enables the main board before its panel is updated. Cancel and Escape do the
            ' same, so each way out through this file leaves Form1 enabled.
            Form1.Enabled = True
            ' Each of the 36 cases fills one station panel on Form1 and closes the dialog. Panel
            ' controls are not numbered after the station. Stations 13 to 18 use GroupBox18 down
            ' to GroupBox13, 19 to 24 use GroupBox24 down to GroupBox19, and 25 to 36 use
            ' GroupBox36 down to GroupBox25; buttons and labels follow their own orders. A change
            ' to one case must therefore be copied by hand to the matching controls of every case.
            ' A station outside 1 to 36 matches no case and leaves the dialog open.
            Select Case Form1.stationnumber
                Case 1
                    ' Only the eight built-in devices have a background image; a custom device
                    ' leaves the panel's previous background in place.
                    If RadioButton1.Checked Then Form1.GroupBox1.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox1.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox1.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox1.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox1.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox1.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox1.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox1.BackgroundImage = My.Resources.vr
                    ' The console label is the only panel control numbered regularly: Label535 +
                    ' station, from Label536 for station 1 to Label571 for station 36. It reads
                    ' back the name just stored, so the panel, the array and the temp file show
                    ' the same string.
                    Form1.Label536.Text = Form1.console(Form1.stationnumber)
                    ' Shows the code as typed or as rewritten by the selection above; a walk-in
                    ' shows "0".
                    Form1.Label1.Text = "کد مشتری " & TextBox1.Text
                    ' The & operator turns a Nothing SelectedItem into an empty string, so a
                    ' walk-in with no name selected gets just the label prefix.
                    Form1.Label2.Text = "نام : " & ComboBox1.SelectedItem
                    ' Copies the player mode text, which is always one of the six fixed items of
                    ' ComboBox2.
                    Form1.Label39.Text = ComboBox2.SelectedItem
                    ' Swaps the station's status picture to the roshan resource and gives the
                    ' station's button the same caption that every case uses.
                    Form1.PictureBox1.Image = My.Resources.roshan
                    Form1.Button1.Text = "پایان"
                    ' The start time is built from the local clock's Hour, Minute and Second, in
                    ' 24-hour form and without padding. For example, 09:05:07 shows as "9:5:7", so
                    ' anything reading this label gets variable-width fields separated by ":".
                    Form1.Label3.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    ' Raises this station's onof flag to 1; nothing in this file lowers it again.
                    Form1.onof(1) = 1
                    ' Close does not return from the method. After End Select, the time preset,
                    ' counter and temp file lines still run and read this form's controls after it
                    ' has been closed.
                    Me.Close()
                Case 2
                    If RadioButton1.Checked Then Form1.GroupBox2.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox2.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox2.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox2.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox2.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox2.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox2.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox2.BackgroundImage = My.Resources.vr
                    Form1.Label537.Text = Form1.console(Form1.stationnumber)
                    Form1.Label24.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label23.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label13.Text = ComboBox2.SelectedItem
                    Form1.PictureBox2.Image = My.Resources.roshan
                    Form1.Button2.Text = "پایان"
                    Form1.Label22.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(2) = 1
                    Me.Close()
                Case 3
                    If RadioButton1.Checked Then Form1.GroupBox3.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox3.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox3.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox3.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox3.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox3.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox3.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox3.BackgroundImage = My.Resources.vr
                    Form1.Label538.Text = Form1.console(Form1.stationnumber)
                    Form1.Label36.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label35.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label25.Text = ComboBox2.SelectedItem
                    Form1.PictureBox3.Image = My.Resources.roshan
                    Form1.Button3.Text = "پایان"
                    Form1.Label34.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(3) = 1
                    Me.Close()
                Case 4
                    If RadioButton1.Checked Then Form1.GroupBox4.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox4.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox4.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox4.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox4.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox4.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox4.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox4.BackgroundImage = My.Resources.vr
                    Form1.Label539.Text = Form1.console(Form1.stationnumber)
                    Form1.Label48.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label47.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label37.Text = ComboBox2.SelectedItem
                    Form1.PictureBox4.Image = My.Resources.roshan
                    Form1.Button4.Text = "پایان"
                    Form1.Label46.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(4) = 1
                    Me.Close()
                Case 5
                    If RadioButton1.Checked Then Form1.GroupBox5.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox5.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox5.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox5.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox5.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox5.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox5.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox5.BackgroundImage = My.Resources.vr
                    Form1.Label540.Text = Form1.console(Form1.stationnumber)
                    Form1.Label60.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label59.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label49.Text = ComboBox2.SelectedItem
                    Form1.PictureBox5.Image = My.Resources.roshan
                    Form1.Button5.Text = "پایان"
                    Form1.Label58.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(5) = 1
                    Me.Close()
                Case 6
                    If RadioButton1.Checked Then Form1.GroupBox6.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox6.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox6.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox6.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox6.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox6.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox6.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox6.BackgroundImage = My.Resources.vr
                    Form1.Label541.Text = Form1.console(Form1.stationnumber)
                    Form1.Label72.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label71.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label61.Text = ComboBox2.SelectedItem
                    Form1.PictureBox6.Image = My.Resources.roshan
                    Form1.Button6.Text = "پایان"
                    Form1.Label70.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(6) = 1
                    Me.Close()
                ' From station 7 the start buttons run backwards through the block: station 7 uses
                ' Button12 and station 12 uses Button7, while the group and picture boxes keep the
                ' station's number.
                Case 7
                    If RadioButton1.Checked Then Form1.GroupBox7.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox7.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox7.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox7.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox7.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox7.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox7.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox7.BackgroundImage = My.Resources.vr
                    Form1.Label542.Text = Form1.console(Form1.stationnumber)
                    Form1.Label144.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label143.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label133.Text = ComboBox2.SelectedItem
                    Form1.PictureBox7.Image = My.Resources.roshan
                    Form1.Button12.Text = "پایان"
                    Form1.Label142.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(7) = 1
                    Me.Close()
                Case 8
                    If RadioButton1.Checked Then Form1.GroupBox8.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox8.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox8.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox8.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox8.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox8.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox8.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox8.BackgroundImage = My.Resources.vr
                    Form1.Label543.Text = Form1.console(Form1.stationnumber)
                    Form1.Label132.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label131.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label121.Text = ComboBox2.SelectedItem
                    Form1.PictureBox8.Image = My.Resources.roshan
                    Form1.Button11.Text = "پایان"
                    Form1.Label130.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(8) = 1
                    Me.Close()
                Case 9
                    If RadioButton1.Checked Then Form1.GroupBox9.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox9.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox9.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox9.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox9.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox9.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox9.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox9.BackgroundImage = My.Resources.vr
                    Form1.Label544.Text = Form1.console(Form1.stationnumber)
                    Form1.Label120.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label119.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label109.Text = ComboBox2.SelectedItem
                    Form1.PictureBox9.Image = My.Resources.roshan
                    Form1.Button10.Text = "پایان"
                    Form1.Label118.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(9) = 1
                    Me.Close()
                Case 10
                    If RadioButton1.Checked Then Form1.GroupBox10.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox10.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox10.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox10.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox10.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox10.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox10.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox10.BackgroundImage = My.Resources.vr
                    Form1.Label545.Text = Form1.console(Form1.stationnumber)
                    Form1.Label108.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label107.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label97.Text = ComboBox2.SelectedItem
                    Form1.PictureBox10.Image = My.Resources.roshan
                    Form1.Button9.Text = "پایان"
                    Form1.Label106.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(10) = 1
                    Me.Close()
                Case 11
                    If RadioButton1.Checked Then Form1.GroupBox11.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox11.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox11.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox11.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox11.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox11.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox11.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox11.BackgroundImage = My.Resources.vr
                    Form1.Label546.Text = Form1.console(Form1.stationnumber)
                    Form1.Label96.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label95.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label85.Text = ComboBox2.SelectedItem
                    Form1.PictureBox11.Image = My.Resources.roshan
                    Form1.Button8.Text = "پایان"
                    Form1.Label94.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(11) = 1
                    Me.Close()
                Case 12
                    If RadioButton1.Checked Then Form1.GroupBox12.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox12.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox12.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox12.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox12.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox12.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox12.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox12.BackgroundImage = My.Resources.vr
                    Form1.Label547.Text = Form1.console(Form1.stationnumber)
                    Form1.Label84.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label83.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label73.Text = ComboBox2.SelectedItem
                    Form1.PictureBox12.Image = My.Resources.roshan
                    Form1.Button7.Text = "پایان"
                    Form1.Label82.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(12) = 1
                    Me.Close()
                ' Station 13 uses GroupBox18 and Button18 but PictureBox13. From here to station
                ' 24, group boxes and buttons run backwards within each block of six, while
                ' picture boxes keep the station's number.
                Case 13
                    If RadioButton1.Checked Then Form1.GroupBox18.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox18.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox18.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox18.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox18.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox18.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox18.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox18.BackgroundImage = My.Resources.vr
                    Form1.Label548.Text = Form1.console(Form1.stationnumber)
                    Form1.Label216.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label215.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label205.Text = ComboBox2.SelectedItem
                    Form1.PictureBox13.Image = My.Resources.roshan
                    Form1.Button18.Text = "پایان"
                    Form1.Label214.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(13) = 1
                    Me.Close()
                Case 14
                    If RadioButton1.Checked Then Form1.GroupBox17.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox17.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox17.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox17.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox17.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox17.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox17.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox17.BackgroundImage = My.Resources.vr
                    Form1.Label549.Text = Form1.console(Form1.stationnumber)
                    Form1.Label204.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label203.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label193.Text = ComboBox2.SelectedItem
                    Form1.PictureBox14.Image = My.Resources.roshan
                    Form1.Button17.Text = "پایان"
                    Form1.Label202.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(14) = 1
                    Me.Close()
                Case 15
                    If RadioButton1.Checked Then Form1.GroupBox16.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox16.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox16.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox16.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox16.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox16.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox16.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox16.BackgroundImage = My.Resources.vr
                    Form1.Label550.Text = Form1.console(Form1.stationnumber)
                    Form1.Label192.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label191.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label181.Text = ComboBox2.SelectedItem
                    Form1.PictureBox15.Image = My.Resources.roshan
                    Form1.Button16.Text = "پایان"
                    Form1.Label190.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(15) = 1
                    Me.Close()
                Case 16
                    If RadioButton1.Checked Then Form1.GroupBox15.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox15.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox15.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox15.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox15.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox15.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox15.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox15.BackgroundImage = My.Resources.vr
                    Form1.Label551.Text = Form1.console(Form1.stationnumber)
                    Form1.Label180.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label179.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label169.Text = ComboBox2.SelectedItem
                    Form1.PictureBox16.Image = My.Resources.roshan
                    Form1.Button15.Text = "پایان"
                    Form1.Label178.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(16) = 1
                    Me.Close()
                Case 17
                    If RadioButton1.Checked Then Form1.GroupBox14.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox14.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox14.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox14.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox14.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox14.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox14.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox14.BackgroundImage = My.Resources.vr
                    Form1.Label552.Text = Form1.console(Form1.stationnumber)
                    Form1.Label168.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label167.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label157.Text = ComboBox2.SelectedItem
                    Form1.PictureBox17.Image = My.Resources.roshan
                    Form1.Button14.Text = "پایان"
                    Form1.Label166.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(17) = 1
                    Me.Close()
                Case 18
                    If RadioButton1.Checked Then Form1.GroupBox13.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox13.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox13.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox13.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox13.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox13.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox13.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox13.BackgroundImage = My.Resources.vr
                    Form1.Label553.Text = Form1.console(Form1.stationnumber)
                    Form1.Label156.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label155.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label145.Text = ComboBox2.SelectedItem
                    Form1.PictureBox18.Image = My.Resources.roshan
                    Form1.Button13.Text = "پایان"
                    Form1.Label154.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(18) = 1
                    Me.Close()
                ' The second reversed block starts here: station 19 uses GroupBox24 and Button24,
                ' and station 24 uses GroupBox19 and Button19.
                Case 19
                    If RadioButton1.Checked Then Form1.GroupBox24.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox24.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox24.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox24.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox24.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox24.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox24.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox24.BackgroundImage = My.Resources.vr
                    Form1.Label554.Text = Form1.console(Form1.stationnumber)
                    Form1.Label288.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label287.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label277.Text = ComboBox2.SelectedItem
                    Form1.PictureBox19.Image = My.Resources.roshan
                    Form1.Button24.Text = "پایان"
                    Form1.Label286.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(19) = 1
                    Me.Close()
                Case 20
                    If RadioButton1.Checked Then Form1.GroupBox23.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox23.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox23.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox23.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox23.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox23.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox23.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox23.BackgroundImage = My.Resources.vr
                    Form1.Label555.Text = Form1.console(Form1.stationnumber)
                    Form1.Label276.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label275.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label265.Text = ComboBox2.SelectedItem
                    Form1.PictureBox20.Image = My.Resources.roshan
                    Form1.Button23.Text = "پایان"
                    Form1.Label274.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(20) = 1
                    Me.Close()
                Case 21
                    If RadioButton1.Checked Then Form1.GroupBox22.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox22.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox22.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox22.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox22.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox22.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox22.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox22.BackgroundImage = My.Resources.vr
                    Form1.Label556.Text = Form1.console(Form1.stationnumber)
                    Form1.Label264.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label263.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label253.Text = ComboBox2.SelectedItem
                    Form1.PictureBox21.Image = My.Resources.roshan
                    Form1.Button22.Text = "پایان"
                    Form1.Label262.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(21) = 1
                    Me.Close()
                Case 22
                    If RadioButton1.Checked Then Form1.GroupBox21.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox21.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox21.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox21.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox21.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox21.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox21.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox21.BackgroundImage = My.Resources.vr
                    Form1.Label557.Text = Form1.console(Form1.stationnumber)
                    Form1.Label252.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label251.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label241.Text = ComboBox2.SelectedItem
                    Form1.PictureBox22.Image = My.Resources.roshan
                    Form1.Button21.Text = "پایان"
                    Form1.Label250.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(22) = 1
                    Me.Close()
                Case 23
                    If RadioButton1.Checked Then Form1.GroupBox20.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox20.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox20.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox20.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox20.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox20.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox20.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox20.BackgroundImage = My.Resources.vr
                    Form1.Label558.Text = Form1.console(Form1.stationnumber)
                    Form1.Label240.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label239.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label229.Text = ComboBox2.SelectedItem
                    Form1.PictureBox23.Image = My.Resources.roshan
                    Form1.Button20.Text = "پایان"
                    Form1.Label238.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(23) = 1
                    Me.Close()
                Case 24
                    If RadioButton1.Checked Then Form1.GroupBox19.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox19.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox19.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox19.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox19.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox19.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox19.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox19.BackgroundImage = My.Resources.vr
                    Form1.Label559.Text = Form1.console(Form1.stationnumber)
                    Form1.Label228.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label227.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label217.Text = ComboBox2.SelectedItem
                    Form1.PictureBox24.Image = My.Resources.roshan
                    Form1.Button19.Text = "پایان"
                    Form1.Label226.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(24) = 1
                    Me.Close()
                ' From station 25, the group box, picture box and button all run backwards over
                ' twelve stations. Station 25 uses GroupBox36, PictureBox36 and Button36, and
                ' station 36 uses GroupBox25, PictureBox25 and Button25.
                Case 25
                    If RadioButton1.Checked Then Form1.GroupBox36.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox36.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox36.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox36.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox36.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox36.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox36.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox36.BackgroundImage = My.Resources.vr
                    Form1.Label560.Text = Form1.console(Form1.stationnumber)
                    Form1.Label360.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label359.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label351.Text = ComboBox2.SelectedItem
                    Form1.PictureBox36.Image = My.Resources.roshan
                    Form1.Button36.Text = "پایان"
                    Form1.Label358.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(25) = 1
                    Me.Close()
                Case 26
                    If RadioButton1.Checked Then Form1.GroupBox35.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox35.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox35.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox35.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox35.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox35.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox35.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox35.BackgroundImage = My.Resources.vr
                    Form1.Label561.Text = Form1.console(Form1.stationnumber)
                    Form1.Label350.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label349.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label341.Text = ComboBox2.SelectedItem
                    Form1.PictureBox35.Image = My.Resources.roshan
                    Form1.Button35.Text = "پایان"
                    Form1.Label348.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(26) = 1
                    Me.Close()
                Case 27
                    If RadioButton1.Checked Then Form1.GroupBox34.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox34.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox34.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox34.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox34.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox34.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox34.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox34.BackgroundImage = My.Resources.vr
                    Form1.Label562.Text = Form1.console(Form1.stationnumber)
                    Form1.Label340.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label339.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label331.Text = ComboBox2.SelectedItem
                    Form1.PictureBox34.Image = My.Resources.roshan
                    Form1.Button34.Text = "پایان"
                    Form1.Label338.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(27) = 1
                    Me.Close()
                Case 28
                    If RadioButton1.Checked Then Form1.GroupBox33.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox33.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox33.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox33.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox33.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox33.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox33.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox33.BackgroundImage = My.Resources.vr
                    Form1.Label563.Text = Form1.console(Form1.stationnumber)
                    Form1.Label330.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label329.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label321.Text = ComboBox2.SelectedItem
                    Form1.PictureBox33.Image = My.Resources.roshan
                    Form1.Button33.Text = "پایان"
                    Form1.Label328.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(28) = 1
                    Me.Close()
                Case 29
                    If RadioButton1.Checked Then Form1.GroupBox32.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox32.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox32.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox32.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox32.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox32.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox32.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox32.BackgroundImage = My.Resources.vr
                    Form1.Label564.Text = Form1.console(Form1.stationnumber)
                    Form1.Label320.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label319.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label311.Text = ComboBox2.SelectedItem
                    Form1.PictureBox32.Image = My.Resources.roshan
                    Form1.Button32.Text = "پایان"
                    Form1.Label318.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(29) = 1
                    Me.Close()
                Case 30
                    If RadioButton1.Checked Then Form1.GroupBox31.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox31.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox31.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox31.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox31.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox31.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox31.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox31.BackgroundImage = My.Resources.vr
                    Form1.Label565.Text = Form1.console(Form1.stationnumber)
                    Form1.Label310.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label309.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label301.Text = ComboBox2.SelectedItem
                    Form1.PictureBox31.Image = My.Resources.roshan
                    Form1.Button31.Text = "پایان"
                    Form1.Label308.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(30) = 1
                    Me.Close()
                Case 31
                    If RadioButton1.Checked Then Form1.GroupBox30.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox30.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox30.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox30.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox30.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox30.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox30.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox30.BackgroundImage = My.Resources.vr
                    Form1.Label566.Text = Form1.console(Form1.stationnumber)
                    Form1.Label300.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label299.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label291.Text = ComboBox2.SelectedItem
                    Form1.PictureBox30.Image = My.Resources.roshan
                    Form1.Button30.Text = "پایان"
                    Form1.Label298.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(31) = 1
                    Me.Close()
                Case 32
                    If RadioButton1.Checked Then Form1.GroupBox29.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox29.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox29.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox29.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox29.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox29.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox29.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox29.BackgroundImage = My.Resources.vr
                    Form1.Label567.Text = Form1.console(Form1.stationnumber)
                    Form1.Label290.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label289.Text = "نام : " & ComboBox1.SelectedItem
                    ' Station 32 breaks the label pattern of its neighbours: its mode goes to
                    ' Label247 and its start time to Label285. Apart from the console label, label
                    ' numbers cannot be derived from the station number.
                    Form1.Label247.Text = ComboBox2.SelectedItem
                    Form1.PictureBox29.Image = My.Resources.roshan
                    Form1.Button29.Text = "پایان"
                    Form1.Label285.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(32) = 1
                    Me.Close()
                Case 33
                    If RadioButton1.Checked Then Form1.GroupBox28.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox28.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox28.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox28.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox28.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox28.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox28.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox28.BackgroundImage = My.Resources.vr
                    Form1.Label568.Text = Form1.console(Form1.stationnumber)
                    Form1.Label237.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label235.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label187.Text = ComboBox2.SelectedItem
                    Form1.PictureBox28.Image = My.Resources.roshan
                    Form1.Button28.Text = "پایان"
                    Form1.Label225.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(33) = 1
                    Me.Close()
                Case 34
                    If RadioButton1.Checked Then Form1.GroupBox27.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox27.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox27.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox27.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox27.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox27.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox27.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox27.BackgroundImage = My.Resources.vr
                    Form1.Label569.Text = Form1.console(Form1.stationnumber)
                    Form1.Label177.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label175.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label127.Text = ComboBox2.SelectedItem
                    Form1.PictureBox27.Image = My.Resources.roshan
                    Form1.Button27.Text = "پایان"
                    Form1.Label165.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(34) = 1
                    Me.Close()
                Case 35
                    If RadioButton1.Checked Then Form1.GroupBox26.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox26.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox26.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox26.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox26.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox26.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox26.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox26.BackgroundImage = My.Resources.vr
                    Form1.Label570.Text = Form1.console(Form1.stationnumber)
                    Form1.Label117.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label115.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label67.Text = ComboBox2.SelectedItem
                    Form1.PictureBox26.Image = My.Resources.roshan
                    Form1.Button26.Text = "پایان"
                    Form1.Label105.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(35) = 1
                    Me.Close()
                Case 36
                    If RadioButton1.Checked Then Form1.GroupBox25.BackgroundImage = My.Resources.xbox360
                    If RadioButton2.Checked Then Form1.GroupBox25.BackgroundImage = My.Resources.ps41
                    If RadioButton3.Checked Then Form1.GroupBox25.BackgroundImage = My.Resources.ps3
                    If RadioButton4.Checked Then Form1.GroupBox25.BackgroundImage = My.Resources.xboxone
                    If RadioButton5.Checked Then Form1.GroupBox25.BackgroundImage = My.Resources.biliyard3
                    If RadioButton6.Checked Then Form1.GroupBox25.BackgroundImage = My.Resources.foosball2
                    If RadioButton7.Checked Then Form1.GroupBox25.BackgroundImage = My.Resources.pingpong
                    If RadioButton8.Checked Then Form1.GroupBox25.BackgroundImage = My.Resources.vr
                    Form1.Label571.Text = Form1.console(Form1.stationnumber)
                    Form1.Label57.Text = "کد مشتری " & TextBox1.Text
                    Form1.Label55.Text = "نام : " & ComboBox1.SelectedItem
                    Form1.Label4.Text = ComboBox2.SelectedItem
                    Form1.PictureBox25.Image = My.Resources.roshan
                    Form1.Button25.Text = "پایان"
                    Form1.Label45.Text = My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & ":" & My.Computer.Clock.LocalTime.Second.ToString
                    Form1.onof(36) = 1
                    Me.Close()
            End Select
            ' Runs whether or not a case matched. NumericUpDown1 keeps the designer defaults of 0
            ' to 100, so the hour part of the preset ranges from 0 to 100, and both parts are 0 if
            ' staff leave the spinners alone.
            Form1.hour(Form1.stationnumber) = NumericUpDown1.Value
            ' The minute spinner is capped at 59 in the designer, so the largest preset is 100
            ' hours 59 minutes, and minutes never carry into hours.
            Form1.minute(Form1.stationnumber) = NumericUpDown2.Value
            ' Adds one to the number shown in Label421 on each accepted Start. Val reads a blank
            ' or non-numeric label as 0, so the first start shows 1.
            Form1.Label421.Text = Val(Form1.Label421.Text) + 1
            ' Saves the session to Documents\Game Club\temp\<station>.tmp, replacing any earlier
            ' file for that station. The file holds four "~"-separated fields: console name,
            ' player mode, unpadded hour:minute start time, and customer name, which is empty when
            ' no name is selected. For example, PS 4 in mode 2 at 14:03 for a walk-in writes "PS
            ' 4~2~14:3~". The clock is read again here, separately from the panel label. ComboBox2
            ' always has a selection from Load.
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\temp\" & Form1.stationnumber.ToString & ".tmp", Form1.console(Form1.stationnumber) & "~" & ComboBox2.SelectedItem.ToString & "~" & My.Computer.Clock.LocalTime.Hour.ToString & ":" & My.Computer.Clock.LocalTime.Minute.ToString & "~" & ComboBox1.SelectedItem, False)
        Else
            ' Reached when the code is outside the registered range and is not "0". Nothing on
            ' Form1 has been touched yet, and the dialog stays open for another try.
            MessageBox.Show("کاربری با این کد وجود ندارد", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' The cleared box fails the range test until a valid code is typed or a name is
            ' chosen.
            TextBox1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Switches between walk-in and registered customer. The designer starts the box checked, with
    ''' TextBox1 at "0", which is the walk-in value Start accepts without a lookup.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Walk-in mode sets the code to "0", clears the name and locks both inputs, so the code
        ' cannot drift from 0. The search icon is not locked, so a search can still pick a name,
        ' and its derived code then replaces the 0.
        If CheckBox1.Checked Then
            TextBox1.Text = "0"
            ComboBox1.Text = ""
            ComboBox1.Enabled = False
            TextBox1.Enabled = False
            TextBox1.Text = "0"
        Else
            ' Registered mode unlocks and blanks both inputs, so Start shows the error until a
            ' code is typed or a name is chosen. Blanking TextBox1 raises its TextChanged handler,
            ' which leaves an empty string as it is.
            ComboBox1.Enabled = True
            TextBox1.Enabled = True
            ComboBox1.Text = ""
            TextBox1.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Closes without writing any of Form1's station data; only Form1.Enabled is restored.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Pressing Enter in the code box jumps the name list to that code. It uses the same range as
    ''' Start but without Start's "0" exception, so a walk-in code entered here gives the error.
    ''' With four names, "103" selects index 2, and "105" is out of range because 105 - 101 = 4 is
    ''' not below the count.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
            If Val(TextBox1.Text) - 100 - 1 >= 0 And Not Val(TextBox1.Text) - 100 - 1 >= ComboBox1.Items.Count Then
                ' Selecting raises ComboBox1_SelectedIndexChanged, which replaces the typed code
                ' with the one derived from users.
                ComboBox1.SelectedIndex = Val(TextBox1.Text) - 100 - 1
            Else
                MessageBox.Show("کاربری با این کد وجود ندارد", "خطا", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ' The code is cleared the same way as after a failed Start.
                TextBox1.Text = ""
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps TextBox1 to digits. IsNumeric rejects text with letters outright, and then spaces and
    ''' the "-", "`" and "~" separators this file splits stored records on are removed. Each
    ''' assignment that changes Text raises this handler again, so a nested pass runs on the new
    ''' text; an assignment that leaves Text unchanged raises nothing, which ends the recursion.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If Not IsNumeric(TextBox1.Text) Then
            TextBox1.Text = ""
        End If
        ' IsNumeric accepts a leading sign, so "-105" passes the first test and is reduced to
        ' "105" here.
        TextBox1.Text = TextBox1.Text.Replace("-", "")
        TextBox1.Text = TextBox1.Text.Replace("`", "")
        TextBox1.Text = TextBox1.Text.Replace("~", "")
        TextBox1.Text = TextBox1.Text.Replace("--", "")
        TextBox1.Text = TextBox1.Text.Replace(" ", "")
    End Sub
    ''' <summary>
    ''' Forces TextBox2 back to "0" on any non-numeric text, including blank, so the value copied
    ''' into pishpardakht always passes IsNumeric.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If Not IsNumeric(TextBox2.Text) Then
            TextBox2.Text = "0"
            TextBox2.SelectionStart = TextBox2.Text.Length
        End If
    End Sub

    ''' <summary>
    ''' Picking billiards sets the mode to index 4, "8-ball". The handler does not test Checked, so
    ''' it also runs when billiards is unchecked; moving from billiards to a custom device, which
    ''' has no handler, leaves "8-ball" selected.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        ComboBox2.SelectedIndex = 4
    End Sub

    ''' <summary>
    ''' PS 3 defaults the mode to index 1, "2". RadioButton1, 2, 4, 6, 7 and 8 below do the same,
    ''' and like RadioButton5 they also run on uncheck.
    ''' </summary>
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        ComboBox2.SelectedIndex = 1
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ComboBox2.SelectedIndex = 1
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ComboBox2.SelectedIndex = 1
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        ComboBox2.SelectedIndex = 1
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        ComboBox2.SelectedIndex = 1
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        ComboBox2.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' The ComboBox2 items are fixed in the designer, so the indexes 1 and 4 used by these handlers
    ''' point at different modes if items are inserted before them.
    ''' </summary>
    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        ComboBox2.SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Selects the first listed name that contains the typed text and stops there. If nothing
    ''' matches, an error box is shown and the current selection is kept.
    ''' </summary>
    Private Sub PictureBox344_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox344.Click
        ' InputBox returns an empty string both on Cancel and on an empty entry, and every string
        ' contains the empty string, so both cases select the first name when the list is not
        ' empty.
        search = InputBox("نام مشتری را وارد نمایید", "جستجو")
        For i = 0 To ComboBox1.Items.Count - 1
            ' String.Contains is case-sensitive and ordinal, so "ab" does not match "Abc", but
            ' "bc" does; any part of a name is enough.
            If ComboBox1.Items(i).ToString.Contains(search) Then
                ' Selecting raises ComboBox1_SelectedIndexChanged, which fills TextBox1 with the
                ' derived code, so Start validates that code, not the name.
                ComboBox1.SelectedIndex = i
                Exit Sub
            End If
        Next
        ' Reached only when the loop finds no match, including when the list is empty.
        MessageBox.Show(" ! مشتری مورد نظر پیدا نشد", "جستجو", MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    ''' <summary>
    ''' KeyPreview is on in the designer, so Escape reaches this handler even while a text box or
    ''' combo has focus. It does the same as Button2.
    ''' </summary>
    Private Sub Form2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Form1.Enabled = True
            Me.Close()
        End If
    End Sub
End Class
