' Transfers the activation code: opened from the transfer menu only after the user accepted that
' the current code will be disabled. It shows this system's code (as Form6 builds it), the
' purchased code from license.cb and the days left from the registry counter, then removes
' license.cb and the "limit'used" counter, the two things Form1_Load checks, so the next start
' finds no valid licence and asks for a code again. It creates no code and checks none.
Public Class Form16
    Dim scode1 As String
    Dim scode2 As String
    Dim scodenew1 As Integer = 0
    Dim scodenew2 As Integer = 0

    Private Function SystemSerialNumber() As String
        Dim moboard = GetObject("WinMgmts:")
        Dim tmp As String = ""
        For Each obj In moboard.InstancesOf("Win32_BaseBoard")
            tmp = tmp & (", " & obj.SerialNumber)
        Next
        If tmp.Length > 0 Then tmp = tmp.Substring(2)
        Return tmp
    End Function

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

    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        scode1 = SystemSerialNumber()
        scode2 = CpuId()
        For i = 0 To scode1.Length - 1
            scodenew1 = scodenew1 + Asc(scode1(i))
        Next
        For i = 0 To scode2.Length - 1
            scodenew2 = scodenew2 + Asc(scode2(i))
        Next
        TextBox1.Text = scode1.Length.ToString & scodenew1.ToString & "-" & scode2.Length.ToString & (Val(scodenew2) + Val(scodenew1)).ToString

        ' A second opening in the same run finds both already removed.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\license.cb") Then
            TextBox2.Text = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\license.cb")
            My.Computer.FileSystem.DeleteFile(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\license.cb")
        End If
        Dim days As Object = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "MicrosoftM", Nothing)
        If days IsNot Nothing Then
            TextBox3.Text = (Val(days.ToString.Split("'")(0).Replace("%", "").Replace("$", "").Replace("&", "")) - Val(days.ToString.Split("'")(1).Replace("%", "").Replace("$", "").Replace("&", ""))).ToString
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).DeleteValue("MicrosoftM", False)
        End If
        ' Timer4 would read the removed counter on its next tick.
        Form1.Timer4.Stop()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

End Class
