' Transfers the activation code: opened from the transfer menu only after the user accepted that
' the current code will be disabled. It shows this system's code (as Form6 builds it), the
' purchased code from license.cb and the days left from the registry counter, then removes
' license.cb and the "limit'used" counter, the two things Form1_Load checks, so the next start
' finds no valid licence and asks for a code again. It creates no code and checks none.
Public Class Form16
    Private Sub Form16_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The system code from the parts Form1's Load read through WMI, in Form6's form.
        TextBox1.Text = Form1.scode1.Length.ToString & Form1.scodenew1.ToString & "-" & Form1.scode2.Length.ToString & (Val(Form1.scodenew2) + Val(Form1.scodenew1)).ToString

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
