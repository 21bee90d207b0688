' Holds the main station board, where twenty-four buttons each have their own click handler. Each
' handler records the pressed station in stationnumber, disables this form and opens either Form3
' or Form2 depending on the button's caption. Per-station state sits in public arrays indexed by
' station number. Of these arrays, the handlers here touch only onof, clearing the pressed
' station's slot on the Form3 path. Two private functions read hardware identifiers through
' late-bound WMI queries and return each result as a comma-separated string.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set by every click handler before another form is shown, so it holds the number, 1 to 24, of
    ''' the station most recently pressed.
    ''' </summary>
    Public stationnumber As Integer
    ''' <summary>
    ''' Like the other 0 To 36 arrays here, it has 37 slots, which covers station numbers 1 to 24
    ''' with room to spare; the click handlers below neither read nor write it.
    ''' </summary>
    Public pishpardakht(0 To 36) As Integer
    Public console(0 To 36) As String
    ''' <summary>
    ''' Indexed by station number; the handlers below write only slots 1 to 24, setting the pressed
    ''' station's slot to 0 on the Form3 path, and never touch slot 0 or slots 25 to 40.
    ''' </summary>
    Public onof(0 To 40) As Integer
    ''' <summary>
    ''' Shared, so every Form1 instance draws from this one generator; r below is a second generator
    ''' kept per instance.
    ''' </summary>
    Private Shared random As New Random()
    Friend scodenew1 As Integer = 0
    Friend scodenew2 As Integer = 0
    Public khadamatv(0 To 36) As String
    Public khadamatvinf(0 To 36) As String
    Public jabeja(0 To 36) As Integer
    Public customs(0 To 4) As String
    Private r As New System.Random()
    Public demo As Integer = 0
    Public hour(0 To 40) As Integer
    Public minute(0 To 40) As Integer
    Public second(0 To 40) As Integer
    ''' <summary>
    ''' hour2, minute2 and second2 are sized 0 To 80, twice the 0 To 40 range of hour, minute and
    ''' second, so an index such as 60 fits these arrays but not the shorter ones.
    ''' </summary>
    Public hour2(0 To 80) As Integer
    Public minute2(0 To 80) As Integer
    Public second2(0 To 80) As Integer
    Public alert(0 To 40) As String
    Private kolsabad As Integer = 0
    Public setting1, setting2, setting3, setting4, setting5, setting6, setting7, setting8 As String
    Public prisetting(), mailset(), shconsoles() As String
    Public cnames(0 To 36) As String
    Public dc, dr As Integer
    Public dcstate, rondset, debp As String
    Private bedehkar3, codm, onetimeemail As Integer
    Private kvd As Double
    Private emrooz2, kolebedehkaran2, kolemoaref, newuser As String
    Private lmoaref(), lun(), luser(), tedadbedehkaran(), un2(), unumber(), usl(), usvl() As String
    Private tedad As Integer = 0
    Public note(0 To 36) As String
    Private baghi As String = "***"
    Public upgrade As Integer = 0

    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reads the Game Club folder into the fields the stations and the other forms use, as Form4
    ''' reloads them after a save. On a first start, each missing file is written with the default
    ''' that Form4's reset or its settings page gives. Then the licence: license.cb is compared with
    ''' the codes Form6 accepts for this machine's system code; without a valid one the window stays
    ''' hidden behind the activation form.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim gc As String = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\"
        Dim defaults() As String = {"setting.cb", "setting2.cb", "setting3.cb", "setting4.cb", "setting5.cb", "setting6.cb", "setting7.cb", "setting8.cb"}
        My.Computer.FileSystem.CreateDirectory(gc & "temp")
        My.Computer.FileSystem.CreateDirectory(gc & "photos")
        For Each f In defaults
            If Not My.Computer.FileSystem.FileExists(gc & f) Then My.Computer.FileSystem.WriteAllText(gc & f, "1000~500~800~123~123~1~1~1000~2000~3000~4000", False)
        Next
        defaults = {"bedehkar.cb", "0`0", "khadamatvijeh.cb", "0", "moaref.cb", "0`0", "pardakht.cb", "", "times.cb", "a-100-1~", "users.cb", "a-100-1~", "vijeh.cb", "", _
            "kala.cb", "لواشک        -        500~ساندویچ       -       8200~اسنک گوشت      -      1000~", "temp\index.txt", "", "photos\index.txt", "", _
            "customs.cb", "1000~500~800~123~123~1~1~1000~2000~3000~4000~تعریف نشده 1`1000~500~800~123~123~1~1~1000~2000~3000~4000~تعریف نشده 2`1000~500~800~123~123~1~1~1000~2000~3000~4000~تعریف نشده 3`1000~500~800~123~123~1~1~1000~2000~3000~4000~تعریف نشده 4", _
            "print.cb", "مرکز بازی های رایانه ای~0", "mailset.cb", "~~~10~0~0~False", "pw2.cb", "123", "dc.cb", "0", "dr.cb", "0", "dcstate.cb", "0", "rondset.cb", "0", "debp.cb", "0", _
            "shconsoles.cb", "1,True,True,True,True,True,True,True,True,True,True,True,True", "mailcounter.cb", "0", "em.cb", "", "backupsett.cb", "False~", "consoles.cb", "0~0~0~0~0~0~0~0~0~0~0~0~" & My.Computer.Clock.LocalTime.ToString}
        For i = 0 To defaults.Length - 1 Step 2
            If Not My.Computer.FileSystem.FileExists(gc & defaults(i)) Then My.Computer.FileSystem.WriteAllText(gc & defaults(i), defaults(i + 1), False)
        Next

        setting = My.Computer.FileSystem.ReadAllText(gc & "setting.cb").Split("~")
        setting1 = My.Computer.FileSystem.ReadAllText(gc & "setting.cb")
        setting2 = My.Computer.FileSystem.ReadAllText(gc & "setting2.cb")
        setting3 = My.Computer.FileSystem.ReadAllText(gc & "setting3.cb")
        setting4 = My.Computer.FileSystem.ReadAllText(gc & "setting4.cb")
        setting5 = My.Computer.FileSystem.ReadAllText(gc & "setting5.cb")
        setting6 = My.Computer.FileSystem.ReadAllText(gc & "setting6.cb")
        setting7 = My.Computer.FileSystem.ReadAllText(gc & "setting7.cb")
        setting8 = My.Computer.FileSystem.ReadAllText(gc & "setting8.cb")
        customs = My.Computer.FileSystem.ReadAllText(gc & "customs.cb").Split("`")
        prisetting = My.Computer.FileSystem.ReadAllText(gc & "print.cb").Split("~")
        mailset = My.Computer.FileSystem.ReadAllText(gc & "mailset.cb").Split("~")
        pw2 = My.Computer.FileSystem.ReadAllText(gc & "pw2.cb")
        dc = Val(My.Computer.FileSystem.ReadAllText(gc & "dc.cb"))
        dr = Val(My.Computer.FileSystem.ReadAllText(gc & "dr.cb"))
        dcstate = My.Computer.FileSystem.ReadAllText(gc & "dcstate.cb")
        rondset = My.Computer.FileSystem.ReadAllText(gc & "rondset.cb")
        debp = My.Computer.FileSystem.ReadAllText(gc & "debp.cb")
        shconsoles = My.Computer.FileSystem.ReadAllText(gc & "shconsoles.cb").Split(",")
        ' No station has an alert until Form11 sets one: -1, as Form3 leaves it (Nothing would match minute 0).
        For i = 0 To 40 : alert(i) = -1 : Next
        ' Timer3 counts the extra controllers' time (Form1.ExtraControllerClock.vb); nothing else starts it.
        Timer3.Start()
        ' Timer5 mails the report every ComboBox4 index + 1 hours, as Form4 sets it after a save;
        ' index 10 is the once-a-day report that Timer1 sends.
        If mailset(6) = "True" And Val(mailset(3)) < 10 Then
            Timer5.Interval = 3600000 * (Val(mailset(3)) + 1)
        Else
            Timer5.Stop()
        End If

        ' Form2 preselects a station's device from field 1 of cnames(station) when dcstate is not
        ' "0"; Form18 saves these records in cnames.cb, and a station without one takes dc.
        If My.Computer.FileSystem.FileExists(gc & "cnames.cb") Then My.Computer.FileSystem.ReadAllText(gc & "cnames.cb").Split("~").CopyTo(cnames, 0)
        For i = 1 To 36
            If cnames(i) = "" Then cnames(i) = "`" & dc
        Next
        ' The window's summary: customers, as Button37 counts them, and today's cash and account
        ' totals, as the payment handlers show them.
        Label396.Text = My.Computer.FileSystem.ReadAllText(gc & "users.cb").Split("~").Length - 2
        Dim today As String = gc & My.Computer.Clock.LocalTime.Year.ToString & "-" & My.Computer.Clock.LocalTime.Month.ToString & "-" & My.Computer.Clock.LocalTime.Day.ToString
        If My.Computer.FileSystem.FileExists(today & "-naghd.cb") Then Label397.Text = My.Computer.FileSystem.ReadAllText(today & "-naghd.cb")
        If My.Computer.FileSystem.FileExists(today & "-hesab.cb") Then Label398.Text = My.Computer.FileSystem.ReadAllText(today & "-hesab.cb")

        scode1 = SystemSerialNumber()
        scode2 = CpuId()
        For i = 0 To scode1.Length - 1
            scodenew1 = scodenew1 + Asc(scode1(i))
        Next
        For i = 0 To scode2.Length - 1
            scodenew2 = scodenew2 + Asc(scode2(i))
        Next
        Dim ac1 As String = scode1.Length.ToString & scodenew1.ToString
        Dim ac2 As String = scode2.Length.ToString & (Val(scodenew2) + Val(scodenew1)).ToString
        Dim lc() As String = {""}
        If My.Computer.FileSystem.FileExists(gc & "license.cb") Then lc = My.Computer.FileSystem.ReadAllText(gc & "license.cb").Split("-")
        Dim days As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MicrosoftM", Nothing)
        If lc.Length = 2 AndAlso lc(0) = ac1.Length.ToString & (Val(ac1) \ 2 + 35).ToString & ac1.Length.ToString AndAlso lc(1) = ac2.Length.ToString & (Val(ac2) \ 2 + 46).ToString & ac2.Length.ToString Then
            lice = "basic"
            GroupBox56.Visible = True
            GroupBox57.Visible = True
            GroupBox58.Visible = True
            GroupBox59.Visible = True
            GroupBox63.Visible = True
            GroupBox64.Visible = True
            Form13.GroupBox56.Visible = True
            Form4.GroupBox4.Visible = True
            Form4.GroupBox5.Visible = True
            Form4.GroupBox6.Visible = True
            Form4.GroupBox7.Visible = True
            Form4.ComboBox3.Enabled = False
            PictureBox148.Image = My.Resources.gamecllub_pw_basic
            ToolStripMenuItem12.Text = "ارتقا به نسخه پیشرفته یا حرفه ای"
        ElseIf lc.Length = 2 AndAlso lc(0) = ac1.Length.ToString & ((Val(ac1) \ 2 + 46) * 3).ToString & ac1.Length.ToString AndAlso lc(1) = ac2.Length.ToString & ((Val(ac2) \ 3 + 35) * 2).ToString & ac2.Length.ToString Then
            lice = "pro"
            GroupBox63.Visible = True
            GroupBox64.Visible = True
            PictureBox148.Image = My.Resources.gamecllub_pw_pro
            ToolStripMenuItem12.Text = "ارتقا به نسخه حرفه ای"
        ElseIf lc.Length = 5 AndAlso days IsNot Nothing AndAlso lc(1) = (ac1.Length + 5).ToString & ((Val(ac1) \ 2 + 59) * 2).ToString & (ac1.Length + 6).ToString AndAlso lc(3) = (ac2.Length + 7).ToString & ((Val(ac2) \ 3 + 23) * 3).ToString & (ac2.Length + 8).ToString _
            AndAlso Val(days.ToString.Split("'")(1).Replace("%", "").Replace("$", "").Replace("&", "")) <= Val(days.ToString.Split("'")(0).Replace("%", "").Replace("$", "").Replace("&", "")) Then
            lice = "ultim"
            PictureBox148.Image = My.Resources.gamecllub_pw_ult
            ToolStripMenuItem12.Visible = False
        Else
            Timer1.Stop()
            Me.Opacity = 0
            NotifyIcon1.Visible = False
            Form6.Show()
            Exit Sub
        End If
        وضعیتفعالسازیبرنامهToolStripMenuItem.Enabled = False
        NotifyIcon1.Visible = True
    End Sub

    ''' <summary>
    ''' Handler for station 1; all 24 handlers share this shape and differ only in the button whose
    ''' caption they check and the station number they store.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Disabling the board first blocks clicks on other stations while the opened form is up,
        ' which keeps stationnumber fixed to this station until the board is enabled again.
        Me.Enabled = False
        ' Stored before either form is shown, so the value is already in place when that form
        ' opens.
        stationnumber = 1
        ' The caption decides the path: an exact match with this literal clears onof(1) and shows
        ' Form3, and any other caption shows Form2 and leaves onof unchanged.
        If Button1.Text = "پایان" Then
            onof(1) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Enabled = False
        stationnumber = 2
        If Button2.Text = "پایان" Then
            onof(2) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Enabled = False
        stationnumber = 3
        If Button3.Text = "پایان" Then
            onof(3) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Enabled = False
        stationnumber = 4
        If Button4.Text = "پایان" Then
            onof(4) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Enabled = False
        stationnumber = 5
        If Button5.Text = "پایان" Then
            onof(5) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Enabled = False
        stationnumber = 6
        If Button6.Text = "پایان" Then
            onof(6) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    ''' <summary>
    ''' From here the mapping no longer follows button-name order: Button12 down to Button7 serve
    ''' stations 7 to 12, so Button12 is station 7 and Button7 is station 12.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Me.Enabled = False
        stationnumber = 7
        If Button12.Text = "پایان" Then
            onof(7) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Me.Enabled = False
        stationnumber = 8
        If Button11.Text = "پایان" Then
            onof(8) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Enabled = False
        stationnumber = 9
        If Button10.Text = "پایان" Then
            onof(9) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Enabled = False
        stationnumber = 10
        If Button9.Text = "پایان" Then
            onof(10) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.Enabled = False
        stationnumber = 11
        If Button8.Text = "پایان" Then
            onof(11) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Enabled = False
        stationnumber = 12
        If Button7.Text = "پایان" Then
            onof(12) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    ''' <summary>
    ''' This row is reversed in the same way: Button18 is station 13 and Button13 is station 18.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Me.Enabled = False
        stationnumber = 13
        If Button18.Text = "پایان" Then
            onof(13) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        Me.Enabled = False
        stationnumber = 14
        If Button17.Text = "پایان" Then
            onof(14) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Me.Enabled = False
        stationnumber = 15
        If Button16.Text = "پایان" Then
            onof(15) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Me.Enabled = False
        stationnumber = 16
        If Button15.Text = "پایان" Then
            onof(16) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Me.Enabled = False
        stationnumber = 17
        If Button14.Text = "پایان" Then
            onof(17) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Me.Enabled = False
        stationnumber = 18
        If Button13.Text = "پایان" Then
            onof(18) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    ''' <summary>
    ''' The last row also runs backward: Button24 is station 19 and Button19 is station 24, the
    ''' highest station number any handler stores.
    ''' </summary>
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Me.Enabled = False
        stationnumber = 19
        If Button24.Text = "پایان" Then
            onof(19) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Me.Enabled = False
        stationnumber = 20
        If Button23.Text = "پایان" Then
            onof(20) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Me.Enabled = False
        stationnumber = 21
        If Button22.Text = "پایان" Then
            onof(21) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Me.Enabled = False
        stationnumber = 22
        If Button21.Text = "پایان" Then
            onof(22) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Enabled = False
        stationnumber = 23
        If Button20.Text = "پایان" Then
            onof(23) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Me.Enabled = False
        stationnumber = 24
        If Button19.Text = "پایان" Then
            onof(24) = 0
            Form3.Show()
        Else
            Form2.Show()
        End If
    End Sub
    ''' <summary>
    ''' Returns the SerialNumber of each Win32_BaseBoard instance, joined by comma and space. The
    ''' WMI object from GetObject is late-bound, so calls such as InstancesOf are resolved only at
    ''' run time.
    ''' </summary>
    Private Function SystemSerialNumber() As String
        Dim wmi = GetObject("WinMgmts:")
        Dim ss = ""
        For Each item In wmi.InstancesOf("Win32_BaseBoard")
            ' Each value is prefixed with the separator, so two boards reporting A and B build ",
            ' A, B".
            ss &= ", " & item.SerialNumber
        Next
        ' Dropping the first two characters removes the leading separator, turning ", A, B" into
        ' "A, B"; when no instance is returned the string was never extended and comes back
        ' unchanged.
        If ss.Length > 0 Then ss = ss.Substring(2)
        Return ss
    End Function
    ''' <summary>
    ''' Reads ProcessorId for each Win32_Processor through the same late-bound WMI approach and
    ''' joins the values as SystemSerialNumber does, so two reported processors yield both ids
    ''' separated by a comma and space.
    ''' </summary>
    Private Function CpuId() As String
        ' A single dot names the local machine in the WMI moniker path built on the next line.
        Dim computer As String = "."
        ' The moniker asks for the impersonate level and the root\cimv2 namespace, where the
        ' Win32_Processor class is queried.
        Dim wmi As Object = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & computer & "\root\cimv2")
        Dim processors As Object = wmi.ExecQuery("Select * from Win32_Processor")
        Dim cpuInfo As String = ""
        For Each cpu In processors
            cpuInfo = cpuInfo & ", " & cpu.ProcessorId
        Next
        ' Same trim as in SystemSerialNumber: the leading two-character separator is removed only
        ' when at least one processor was read.
        If cpuInfo.Length > 0 Then cpuInfo = cpuInfo.Substring(2)
        Return cpuInfo
    End Function
End Class
