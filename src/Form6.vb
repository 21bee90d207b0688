' Builds a machine-bound request code from the motherboard serial and processor ID plus a
' six-character random prefix stored in the current user's registry, shows it in TextBox1, and
' checks the key typed in TextBox2 against values derived from that code. Form6_Load must run
' before Button1_Click, because the click handler splits TextBox1's text back into its three
' dash-separated parts. Each matching key tier writes the key to a file under My Documents, sets
' Form1.lice, toggles controls on Form1 (and for the basic tier on Form13 and Form4), then shows
' Form1 and closes this form. The top tier also records a day count in the registry and deletes
' the stored prefix.
Imports Microsoft.Win32

Public Class Form6
    ''' <summary>
    ''' scode1 and scode2 hold the raw hardware strings, and scodenew1 and scodenew2 hold the sums
    ''' of their character codes, filled in Form6_Load.
    ''' </summary>
    Dim scode1 As String
    Dim scode2 As String
    Dim scode3 As String
    Dim scodenew1 As Integer = 0
    Dim scodenew2 As Integer = 0

    ''' <summary>
    ''' Alphabets for the six-character random prefix; each character is a letter or a digit with
    ''' even odds.
    ''' </summary>
    Private xCharArray As Char() = "ABCDEFGHIJKLMNOPQRSTUVWXYZ".ToCharArray
    Private xNoArray As Char() = "0123456789".ToCharArray

    Private xGenerator As New Random()
    Private xStr As String = String.Empty
    Dim ac() As String
    Dim acc As String
    Dim acc2 As String
    Dim acc3 As String
    Dim chran As String

    ''' <summary>
    ''' Queries WMI for every baseboard and joins their serial numbers with ", ". Substring(2) drops
    ''' the leading separator, and an empty string is returned when no instance is found.
    ''' </summary>
    Private Function SystemSerialNumber() As String
        Dim moboard = GetObject("WinMgmts:")
        Dim tmp As String = ""
        For Each obj In moboard.InstancesOf("Win32_BaseBoard")
            tmp = tmp & (", " & obj.SerialNumber)
        Next
        If tmp.Length > 0 Then tmp = tmp.Substring(2)
        Return tmp
    End Function

    ''' <summary>
    ''' Follows the same pattern as SystemSerialNumber for the ProcessorId of each processor on the
    ''' local machine, where "." is the local computer.
    ''' </summary>
    Private Function CpuId() As String
        Dim computer As String = "."
        Dim wmi = GetObject("winmgmts:{impersonationLevel=impersonate}!\\" & computer & "\root\cimv2")
        Dim Data_ocr As Object = wmi.ExecQuery("Select * from Win32_Processor")
        Dim tmp As String = ""
        For Each obj In Data_ocr
            tmp = tmp & ", " & obj.ProcessorId
        Next
        If tmp.Length > 0 Then tmp = tmp.Substring(2)
        Return tmp
    End Function

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        scode1 = SystemSerialNumber()
        scode2 = CpuId()
        ' Character-code checksums: for example, a serial "AB" gives 65 + 66 = 131.
        For i = 0 To scode1.Length - 1
            scodenew1 = scodenew1 + Asc(scode1(i))
        Next
        For i = 0 To scode2.Length - 1
            scodenew2 = scodenew2 + Asc(scode2(i))
        Next

        ' s supplies filler characters that are interleaved with the prefix before it is stored,
        ' so s2 has the form "%X$Y&Z..." with X, Y and Z taken from the prefix.
        Dim s As String = "%$&%$&%$&%$"
        Dim s2 As String = ""

        ' A fresh prefix is built on every load, but it is used only when no prefix is stored yet.
        While xStr.Length < 6
            If xGenerator.Next(0, 2) = 0 Then
                xStr += xCharArray(xGenerator.Next(0, xCharArray.Length))
            Else
                xStr += xNoArray(xGenerator.Next(0, xNoArray.Length))
            End If
        End While
        For i = 0 To xStr.Length - 1
            s2 += s(i) & xStr(i)
        Next

        ' The first run stores the interleaved prefix and later runs reuse it, so the request code
        ' stays the same across launches until the top-tier activation deletes the value.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Console", "MicrosoftW", Nothing) Is Nothing Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Console", "MicrosoftW", s2, (RegistryValueKind.String))
            ' The request code layout is prefix-{serial length}{serial sum}-{cpu length}{cpu sum +
            ' serial sum}. With serial "AB", the middle part is "2131".
            TextBox1.Text = xStr & "-" & scode1.Length.ToString & scodenew1.ToString & "-" & scode2.Length.ToString & (Val(scodenew2) + Val(scodenew1)).ToString
        Else
            ' Stripping the three filler characters recovers the original prefix, because the
            ' prefix holds only letters and digits.
            TextBox1.Text = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Console", "MicrosoftW", Nothing).ToString.Replace("%", "").Replace("$", "").Replace("&", "") & "-" & scode1.Length.ToString & scodenew1.ToString & "-" & scode2.Length.ToString & (Val(scodenew2) + Val(scodenew1)).ToString

        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any runtime error in this handler, such as indexing a key part that does not exist,
        ' jumps to L1 and shows the invalid-license warning.
        On Error GoTo L1
        ' The literal "demo" skips all key checks and starts Form1 in a restricted mode.
        If TextBox2.Text = "demo" Then
            MessageBox.Show("نسخه نمایشی", "Demo !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            MessageBox.Show("رمز عبور کلیه بخش ها : 123", "Password !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Form1.lice = "demo"
            Form1.GroupBox56.Visible = False
            Form1.GroupBox57.Visible = False
            Form1.GroupBox58.Visible = False
            Form1.GroupBox59.Visible = False
            Form1.GroupBox63.Visible = False
            Form1.GroupBox64.Visible = False
            Form1.TabControl2.TabPages(0).Enabled = False
            Form1.TabControl2.TabPages(1).Enabled = False
            Form1.PictureBox148.Image = My.Resources.demo3
            Form1.TextBox29.Enabled = False
            Form1.TextBox32.Enabled = False
            Form1.ToolStripMenuItem12.Visible = False
            Form1.GroupBox53.Enabled = False
            Form1.GroupBox39.Enabled = False
            Form1.TextBox4.Enabled = False
            Form1.Opacity = 100
            Form1.Show()
            Form1.Focus()
            Form1.NotifyIcon1.Visible = True
            Form1.Timer1.Start()
            Form1.وضعیتفعالسازیبرنامهToolStripMenuItem.Enabled = False
            Form1.Label572.Visible = True
            Me.Close()
            Exit Sub
        End If

        ' ac(0) is the prefix, and ac(1) and ac(2) are the numeric middle and last parts of the
        ' request code.
        ac = TextBox1.Text.Split("-")
        If (TextBox2.Text.Split("-").Length < 2) Then
            MessageBox.Show("کد نامعتبر است", "invalid license !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' In a basic-tier key, each part is wrapped by its length on both sides. With ac(1) =
        ' "12345", 12345 \ 2 + 35 = 6207, which gives "562075".
        acc = ac(1).Length.ToString & (Val(ac(1)) \ 2 + 35).ToString & ac(1).Length.ToString & "-" & ac(2).Length.ToString & (Val(ac(2)) \ 2 + 46).ToString & ac(2).Length.ToString


        ' The pro tier uses different constants: (6172 + 46) * 3 = 18654, so the same ac(1) gives
        ' "5186545".
        acc2 = ac(1).Length.ToString & ((Val(ac(1)) \ 2 + 46) * 3).ToString & ac(1).Length.ToString & "-" & ac(2).Length.ToString & ((Val(ac(2)) \ 3 + 35) * 2).ToString & ac(2).Length.ToString


        ' Top-tier parts shift the length wrappers. For ac(1) = "12345" this yields "10", then
        ' (6172 + 59) * 2, then "11", which is "101246211".
        acc3 = (ac(1).Length + 5).ToString & ((Val(ac(1)) \ 2 + 59) * 2).ToString & (ac(1).Length + 6).ToString & "-" & (ac(2).Length + 7).ToString & ((Val(ac(2)) \ 3 + 23) * 3).ToString & (ac(2).Length + 8).ToString


        ' chran is a weighted sum of the six prefix character codes. Str adds a leading space, so
        ' chran(1) and chran(3) are the first and third digits. A sum of 450 gives " 450" and then
        ' " 4", making " 450 4", which is later compared with spaces removed as "4504".
        chran = Str(Asc(ac(0)(4)) * 2 + Asc(ac(0)(3)) + Asc(ac(0)(2)) * 3 + Asc(ac(0)(1)) + Asc(ac(0)(0)) + Asc(ac(0)(5))): chran = chran + Str(Val(chran(1)) + Val(chran(3)))

        ' Only the first two key parts are compared, so parts after them do not affect a basic or
        ' pro match.
        If TextBox2.Text.Split("-")(0) = acc.Split("-")(0) And TextBox2.Text.Split("-")(1) = acc.Split("-")(1) Then
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\license.cb", TextBox2.Text, False)
            MessageBox.Show("با تشکر از انتخاب شما، هم اکنون میتوانید از امکانات نسخه 'پایه' برنامه استفاده نمایید", "License ok !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Form1.lice = "basic"
            Form1.GroupBox56.Visible = True
            Form1.GroupBox57.Visible = True
            Form1.GroupBox58.Visible = True
            Form1.GroupBox59.Visible = True
            Form1.GroupBox63.Visible = True
            Form1.GroupBox64.Visible = True
            Form13.GroupBox56.Visible = True 'معرفی مشتری
            Form4.GroupBox4.Visible = True
            Form4.GroupBox5.Visible = True
            Form4.GroupBox6.Visible = True
            Form4.GroupBox7.Visible = True
            Form4.ComboBox3.Enabled = False
            Form1.PictureBox148.Image = My.Resources.gamecllub_pw_basic
            Form1.ToolStripMenuItem12.Text = "ارتقا به نسخه پیشرفته یا حرفه ای"
            Form1.Opacity = 100
            Form1.Show()
            Form1.Focus()
            Form1.NotifyIcon1.Visible = True
            Form1.وضعیتفعالسازیبرنامهToolStripMenuItem.Enabled = False
            Me.Close()
        ElseIf TextBox2.Text.Split("-")(0) = acc2.Split("-")(0) And TextBox2.Text.Split("-")(1) = acc2.Split("-")(1) Then
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\license.cb", TextBox2.Text, False)
            MessageBox.Show("با تشکر از انتخاب شما، هم اکنون میتوانید از امکانات نسخه 'پیشرفته' برنامه استفاده نمایید", "License ok !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Form1.lice = "pro"
            Form1.GroupBox56.Visible = False
            Form1.GroupBox57.Visible = False
            Form1.GroupBox58.Visible = False
            Form1.GroupBox59.Visible = False
            Form1.GroupBox63.Visible = True
            Form1.GroupBox64.Visible = True
            Form1.PictureBox148.Image = My.Resources.gamecllub_pw_pro
            Form1.ToolStripMenuItem12.Text = "ارتقا به نسخه حرفه ای"
            Form1.ToolStripMenuItem12.Visible = True
            Form1.Opacity = 100
            Form1.Show()
            Form1.Focus()
            Form1.NotifyIcon1.Visible = True
            Form1.وضعیتفعالسازیبرنامهToolStripMenuItem.Enabled = False
            Me.Close()
        ElseIf TextBox2.Text.Split("-")(1) = acc3.Split("-")(0) And TextBox2.Text.Split("-")(3) = acc3.Split("-")(1) Then


            ' Keeps only the digit characters of key part 0, which are then compared with chran.
            Dim dir As String = ""
            For i = 0 To TextBox2.Text.Split("-")(0).Length - 1
                If IsNumeric(TextBox2.Text.Split("-")(0)(i)) = True Then
                    dir = dir & TextBox2.Text.Split("-")(0)(i)
                End If
            Next

            Dim dir2 As String = ""
            For i = 0 To TextBox2.Text.Split("-")(2).Length - 1
                If IsNumeric(TextBox2.Text.Split("-")(2)(i)) = True Then
                    dir2 = dir2 & TextBox2.Text.Split("-")(2)(i)
                End If
            Next

            ' The days of validity are 1495 minus the digits of part 2. For example, digits "495"
            ' give 1000 days, and their digit sum 4 + 9 + 5 = 18 means part 4 must be "s18".
            Dim rand As Integer = CInt(1495 - Val(dir2))
            Dim sum As Integer
            For i = 0 To dir2.ToString.Length - 1
                sum = sum + Val(dir2.ToString()(i))
            Next

            If dir.Replace(" ", "") = chran.Replace(" ", "") And TextBox2.Text.Split("-")(4) = "s" & Str(sum).Replace(" ", "") Then
                Dim dd As String = ""
                Dim s2 As String = "%$&%$&"
                ' Interleaves the Str form of rand, leading space included, with filler characters
                ' before storing it with a trailing "'0".
                For i = 0 To Str(rand).Length - 1
                    dd = dd & Str(rand)(i) & s2(i)
                Next
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MicrosoftM", dd & "'0", (RegistryValueKind.String))
            Else
                ' A failed check reuses the warning at L1.
                GoTo L1
            End If
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\license.cb", TextBox2.Text, False)
            Dim Regreadwrite As RegistryKey
            Regreadwrite = Registry.CurrentUser.OpenSubKey("Console", True)
            ' Deleting the stored prefix means the next load creates a new prefix and therefore a
            ' new request code.
            Regreadwrite.DeleteValue("MicrosoftW")
            MessageBox.Show("با تشکر از انتخاب شما، هم اکنون میتوانید از امکانات نسخه 'حرفه ای' برنامه استفاده نمایید", "License ok !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            MessageBox.Show("مدت اعتبار : " & rand.ToString & " روز ", "License ok !", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Form1.lice = "ultim"
            Form1.GroupBox56.Visible = False
            Form1.GroupBox57.Visible = False
            Form1.GroupBox58.Visible = False
            Form1.GroupBox59.Visible = False
            Form1.GroupBox63.Visible = False
            Form1.GroupBox64.Visible = False
            Form1.PictureBox148.Image = My.Resources.gamecllub_pw_ult
            Form1.ToolStripMenuItem12.Visible = False
            Form1.Opacity = 100
            Form1.Show()
            Form1.Focus()
            Form1.NotifyIcon1.Visible = True
            Form1.وضعیتفعالسازیبرنامهToolStripMenuItem.Enabled = False
            Me.Close()
        Else
L1:         MessageBox.Show("کد نامعتبر است", "invalid license !", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' When Form1.upgrade is 1, only this form closes; otherwise, cancelling ends the whole
        ' application.
        If Form1.upgrade = 1 Then
            Me.Close()
            Exit Sub
        End If
        Application.Exit()

    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        ' Opens the address through the shell's default handler, and Button3 does the same.
        Process.Start("www.vendor-site.example")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Process.Start("www.vendor-site.example")
    End Sub
End Class
