' Customises the station display: with Form4's display mode set to "custom" (dcstate not "0"),
' Form2 preselects each station's device from field 1 of Form1.cnames(station), a
' "device`code" record whose code is the same 0 to 11 device code as dc. This form picks that
' device per station and keeps the records, "~"-separated by station number, in cnames.cb.
' Stations without a record get the common default device dc.
Public Class Form18

    Private Sub Form18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Codes 8 to 11 are the four user-defined devices, captioned by field 11 of customs.
        For i = 0 To 3
            ComboBox2.Items.Add(Form1.customs(i).Split("~")(11))
        Next
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\cnames.cb") Then
            Dim saved() As String = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\cnames.cb").Split("~")
            For i = 0 To saved.Length - 1
                Form1.cnames(i) = saved(i)
            Next
        End If
        ComboBox1.Items.Clear()
        For i = 1 To 24
            If Form1.cnames(i) = "" Then Form1.cnames(i) = ComboBox2.Items(Form1.dc) & "`" & Form1.dc
            ComboBox1.Items.Add("ایستگاه " & i)
        Next
        ComboBox1.SelectedIndex = 0
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ComboBox2.SelectedIndex = Val(Form1.cnames(ComboBox1.SelectedIndex + 1).Split("`")(1))
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.cnames(ComboBox1.SelectedIndex + 1) = ComboBox2.Text & "`" & ComboBox2.SelectedIndex
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\cnames.cb", String.Join("~", Form1.cnames), False)
        MessageBox.Show("تنظیمات جدید ذخیره شد", "settings", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
