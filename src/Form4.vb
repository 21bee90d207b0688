Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        setting3(0) = TextBox1.Text
        setting3(7) = TextBox8.Text
        setting3(8) = TextBox9.Text
        setting3(9) = TextBox10.Text
        setting3(10) = TextBox11.Text
        setting3(2) = TextBox3.Text
        setting2(0) = TextBox16.Text
        setting2(7) = TextBox15.Text
        setting2(8) = TextBox14.Text
        setting2(9) = TextBox13.Text
        setting2(10) = TextBox12.Text
        setting2(2) = TextBox17.Text
        setting(0) = TextBox22.Text
        setting(7) = TextBox21.Text
        setting(8) = TextBox20.Text
        setting(9) = TextBox19.Text
        setting(10) = TextBox18.Text
        setting(2) = TextBox23.Text
        setting(3) = TextBox4.Text
        setting(4) = TextBox5.Text
        setting(5) = TextBox7.Text
        setting(6) = TextBox6.Text
        setting4(0) = TextBox27.Text
        setting4(7) = TextBox29.Text
        setting4(8) = TextBox28.Text
        setting4(9) = TextBox26.Text
        setting4(10) = TextBox24.Text
        setting4(2) = TextBox25.Text
        setting5(9) = TextBox48.Text
        setting5(10) = TextBox49.Text
        setting5(2) = TextBox50.Text
        setting6(0) = TextBox33.Text
        setting6(7) = TextBox34.Text
        setting6(8) = TextBox35.Text
        setting6(9) = TextBox30.Text
        setting6(10) = TextBox32.Text
        setting6(2) = TextBox31.Text
        setting7(0) = TextBox39.Text
        setting7(7) = TextBox40.Text
        setting7(8) = TextBox41.Text
        setting7(9) = TextBox36.Text
        setting7(10) = TextBox38.Text
        setting7(2) = TextBox37.Text
        setting8(0) = TextBox45.Text
        setting8(7) = TextBox46.Text
        setting8(8) = TextBox47.Text
        setting8(9) = TextBox42.Text
        setting8(10) = TextBox44.Text
        setting8(2) = TextBox43.Text
        setting9(0) = TextBox54.Text
        setting9(7) = TextBox56.Text
        setting9(8) = TextBox55.Text
        setting9(9) = TextBox53.Text
        setting9(10) = TextBox51.Text
        setting9(2) = TextBox52.Text
        setting9(11) = TextBox75.Text
        setting10(0) = TextBox60.Text
        setting10(7) = TextBox62.Text
        setting10(8) = TextBox61.Text
        setting10(9) = TextBox59.Text
        setting10(10) = TextBox57.Text
        setting10(2) = TextBox58.Text
        setting10(11) = TextBox76.Text
        setting11(0) = TextBox66.Text
        setting11(7) = TextBox68.Text
        setting11(8) = TextBox67.Text
        setting11(9) = TextBox65.Text
        setting11(10) = TextBox63.Text
        setting11(2) = TextBox64.Text
        setting11(11) = TextBox77.Text
        setting12(0) = TextBox72.Text
        setting12(7) = TextBox74.Text
        setting12(8) = TextBox73.Text
        setting12(9) = TextBox71.Text
        setting12(10) = TextBox69.Text
        setting12(2) = TextBox70.Text
        setting12(11) = TextBox78.Text

        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting.cb", setting(0) & "~" & setting(1) & "~" & setting(2) & "~" & setting(3) & "~" & setting(4) & "~" & setting(5) & "~" & setting(6) & "~" & setting(7) & "~" & setting(8) & "~" & setting(9) & "~" & setting(10), False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting2.cb", setting2(0) & "~" & setting2(1) & "~" & setting2(2) & "~" & setting2(3) & "~" & setting2(4) & "~" & setting2(5) & "~" & setting2(6) & "~" & setting2(7) & "~" & setting2(8) & "~" & setting2(9) & "~" & setting2(10), False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting3.cb", setting3(0) & "~" & setting3(1) & "~" & setting3(2) & "~" & setting3(3) & "~" & setting3(4) & "~" & setting3(5) & "~" & setting3(6) & "~" & setting3(7) & "~" & setting3(8) & "~" & setting3(9) & "~" & setting3(10), False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting4.cb", setting4(0) & "~" & setting4(1) & "~" & setting4(2) & "~" & setting4(3) & "~" & setting4(4) & "~" & setting4(5) & "~" & setting4(6) & "~" & setting4(7) & "~" & setting4(8) & "~" & setting4(9) & "~" & setting4(10), False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting5.cb", setting5(0) & "~" & setting5(1) & "~" & setting5(2) & "~" & setting5(3) & "~" & setting5(4) & "~" & setting5(5) & "~" & setting5(6) & "~" & setting5(7) & "~" & setting5(8) & "~" & setting5(9) & "~" & setting5(10), False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting6.cb", setting6(0) & "~" & setting6(1) & "~" & setting6(2) & "~" & setting6(3) & "~" & setting6(4) & "~" & setting6(5) & "~" & setting6(6) & "~" & setting6(7) & "~" & setting6(8) & "~" & setting6(9) & "~" & setting6(10), False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting7.cb", setting7(0) & "~" & setting7(1) & "~" & setting7(2) & "~" & setting7(3) & "~" & setting7(4) & "~" & setting7(5) & "~" & setting7(6) & "~" & setting7(7) & "~" & setting7(8) & "~" & setting7(9) & "~" & setting7(10), False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting8.cb", setting8(0) & "~" & setting8(1) & "~" & setting8(2) & "~" & setting8(3) & "~" & setting8(4) & "~" & setting8(5) & "~" & setting8(6) & "~" & setting8(7) & "~" & setting8(8) & "~" & setting8(9) & "~" & setting8(10), False)

        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\dc.cb", ComboBox1.SelectedIndex, False)

        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\dr.cb", ComboBox2.SelectedIndex, False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pw2.cb", TextBox83.Text, False)

        Form1.dc = ComboBox1.SelectedIndex
        Form1.dr = ComboBox2.SelectedIndex

        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\customs.cb", setting9(0) & "~" & setting9(1) & "~" & setting9(2) & "~" & setting9(3) & "~" & setting9(4) & "~" & setting9(5) & "~" & setting9(6) & "~" & setting9(7) & "~" & setting9(8) & "~" & setting9(9) & "~" & setting9(10) & "~" & setting9(11) & "`" & _
    setting10(0) & "~" & setting10(1) & "~" & setting10(2) & "~" & setting10(3) & "~" & setting10(4) & "~" & setting10(5) & "~" & setting10(6) & "~" & setting10(7) & "~" & setting10(8) & "~" & setting10(9) & "~" & setting10(10) & "~" & setting10(11) & "`" & _
    setting11(0) & "~" & setting11(1) & "~" & setting11(2) & "~" & setting11(3) & "~" & setting11(4) & "~" & setting11(5) & "~" & setting11(6) & "~" & setting11(7) & "~" & setting11(8) & "~" & setting11(9) & "~" & setting11(10) & "~" & setting11(11) & "`" & _
    setting12(0) & "~" & setting12(1) & "~" & setting12(2) & "~" & setting12(3) & "~" & setting12(4) & "~" & setting12(5) & "~" & setting12(6) & "~" & setting12(7) & "~" & setting12(8) & "~" & setting12(9) & "~" & setting12(10) & "~" & setting12(11), False)

        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\print.cb", TextBox79.Text & "~" & ComboBox3.SelectedIndex.ToString, False)

        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\mailset.cb", TextBox80.Text & "~" & TextBox81.Text & "~" & TextBox82.Text & "~" & Str(ComboBox4.SelectedIndex) & "~" & Str(NumericUpDown1.Value) & "~" & Str(NumericUpDown2.Value) & "~" & Str(CheckBox1.Checked), False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\dcstate.cb", ComboBox5.SelectedIndex.ToString, False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\shconsoles.cb", "1" & "," & CheckBox2.Checked.ToString & "," & CheckBox3.Checked.ToString & "," & CheckBox4.Checked.ToString & "," & CheckBox5.Checked.ToString & "," & CheckBox6.Checked.ToString & "," & CheckBox7.Checked.ToString & "," & CheckBox8.Checked.ToString & "," & CheckBox9.Checked.ToString & "," & CheckBox10.Checked.ToString & "," & CheckBox11.Checked.ToString & "," & CheckBox12.Checked.ToString & "," & CheckBox13.Checked.ToString, False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\rondset.cb", ComboBox6.SelectedIndex.ToString, False)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\debp.cb", ComboBox7.SelectedIndex.ToString, False)
        MessageBox.Show("تنظیمات جدید ذخیره شد", "settings", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Form1.setting = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting.cb").Split("~")
        Form1.setting1 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting.cb")
        Form1.setting2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting2.cb")
        Form1.setting3 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting3.cb")
        Form1.setting4 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting4.cb")
        Form1.setting5 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting5.cb")
        Form1.setting6 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting6.cb")
        Form1.setting7 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting7.cb")
        Form1.setting8 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\setting8.cb")
        Form1.customs = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\customs.cb").Split("`")
        Form1.prisetting = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\print.cb").Split("~")
        Form1.mailset = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\mailset.cb").Split("~")
        Form1.pw2 = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\pw2.cb")
        Form1.dcstate = ComboBox5.SelectedIndex
        Form1.shconsoles = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Game Club\shconsoles.cb").Split(",")
        Form1.rondset = ComboBox6.SelectedIndex
        Form1.debp = ComboBox7.SelectedIndex
        If CheckBox1.Checked = True Then
            Form1.Timer5.Start()
            Select Case ComboBox4.SelectedIndex
                Case 0
                    Form1.Timer5.Interval = 3600000
                Case 1
                    Form1.Timer5.Interval = 7200000
                Case 2
                    Form1.Timer5.Interval = 3600000 * 3
                Case 3
                    Form1.Timer5.Interval = 3600000 * 4
                Case 4
                    Form1.Timer5.Interval = 3600000 * 5
                Case 5
                    Form1.Timer5.Interval = 3600000 * 6
                Case 6
                    Form1.Timer5.Interval = 3600000 * 7
                Case 7
                    Form1.Timer5.Interval = 3600000 * 8
                Case 8
                    Form1.Timer5.Interval = 3600000 * 9
                Case 9
                    Form1.Timer5.Interval = 3600000 * 10
                Case 10
                    Form1.Timer5.Stop()
            End Select
        Else
            Form1.Timer5.Stop()
        End If
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If Not IsNumeric(TextBox1.Text) Then
            TextBox1.Text = "0"
            TextBox1.SelectionStart = TextBox1.Text.Length
        End If
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If Not IsNumeric(TextBox2.Text) Then
            TextBox2.Text = "0"
            TextBox2.SelectionStart = TextBox2.Text.Length
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If Not IsNumeric(TextBox3.Text) Then
            TextBox3.Text = "0"
            TextBox3.SelectionStart = TextBox3.Text.Length
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged

    End Sub

    Private Sub TextBox22_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox22.TextChanged
        If Not IsNumeric(TextBox22.Text) Then
            TextBox22.Text = "0"
            TextBox22.SelectionStart = TextBox22.Text.Length
        End If
    End Sub

    Private Sub TabPage4_Click(sender As Object, e As EventArgs) Handles TabPage4.Click

    End Sub

    Private Sub TextBox21_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox21.TextChanged
        If Not IsNumeric(TextBox21.Text) Then
            TextBox21.Text = "0"
            TextBox21.SelectionStart = TextBox21.Text.Length
        End If
    End Sub

    Private Sub TextBox20_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox20.TextChanged
        If Not IsNumeric(TextBox20.Text) Then
            TextBox20.Text = "0"
            TextBox20.SelectionStart = TextBox20.Text.Length
        End If
    End Sub

    Private Sub TextBox19_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox19.TextChanged
        If Not IsNumeric(TextBox19.Text) Then
            TextBox19.Text = "0"
            TextBox19.SelectionStart = TextBox19.Text.Length
        End If
    End Sub

    Private Sub TextBox18_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox18.TextChanged
        If Not IsNumeric(TextBox18.Text) Then
            TextBox18.Text = "0"
            TextBox18.SelectionStart = TextBox18.Text.Length
        End If
    End Sub

    Private Sub TextBox23_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox23.TextChanged
        If Not IsNumeric(TextBox23.Text) Then
            TextBox23.Text = "0"
            TextBox23.SelectionStart = TextBox23.Text.Length
        End If
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        If Not IsNumeric(TextBox7.Text) Then
            TextBox7.Text = "0"
            TextBox7.SelectionStart = TextBox7.Text.Length
        End If
    End Sub

    Private Sub TextBox6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        If Not IsNumeric(TextBox6.Text) Then
            TextBox6.Text = "0"
            TextBox6.SelectionStart = TextBox6.Text.Length
        End If
    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    Private Sub TextBox16_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox16.TextChanged
        If Not IsNumeric(TextBox16.Text) Then
            TextBox16.Text = "0"
            TextBox16.SelectionStart = TextBox16.Text.Length
        End If
    End Sub

    Private Sub TextBox15_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox15.TextChanged
        If Not IsNumeric(TextBox15.Text) Then
            TextBox15.Text = "0"
            TextBox15.SelectionStart = TextBox15.Text.Length
        End If
    End Sub

    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        If Not IsNumeric(TextBox14.Text) Then
            TextBox14.Text = "0"
            TextBox14.SelectionStart = TextBox14.Text.Length
        End If
    End Sub

    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        If Not IsNumeric(TextBox13.Text) Then
            TextBox13.Text = "0"
            TextBox13.SelectionStart = TextBox13.Text.Length
        End If
    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged
        If Not IsNumeric(TextBox12.Text) Then
            TextBox12.Text = "0"
            TextBox12.SelectionStart = TextBox12.Text.Length
        End If
    End Sub

    Private Sub TextBox17_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox17.TextChanged
        If Not IsNumeric(TextBox17.Text) Then
            TextBox17.Text = "0"
            TextBox17.SelectionStart = TextBox17.Text.Length
        End If
    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        If Not IsNumeric(TextBox8.Text) Then
            TextBox8.Text = "0"
            TextBox8.SelectionStart = TextBox8.Text.Length
        End If
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        If Not IsNumeric(TextBox9.Text) Then
            TextBox9.Text = "0"
            TextBox9.SelectionStart = TextBox9.Text.Length
        End If
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged
        If Not IsNumeric(TextBox10.Text) Then
            TextBox10.Text = "0"
            TextBox10.SelectionStart = TextBox10.Text.Length
        End If
    End Sub

    Private Sub TextBox11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox11.TextChanged
        If Not IsNumeric(TextBox11.Text) Then
            TextBox11.Text = "0"
            TextBox11.SelectionStart = TextBox11.Text.Length
        End If
    End Sub

    Private Sub TextBox27_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox27.TextChanged
        If Not IsNumeric(TextBox27.Text) Then
            TextBox27.Text = "0"
            TextBox27.SelectionStart = TextBox27.Text.Length
        End If
    End Sub

    Private Sub TextBox29_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged
        If Not IsNumeric(TextBox29.Text) Then
            TextBox29.Text = "0"
            TextBox29.SelectionStart = TextBox29.Text.Length
        End If
    End Sub

    Private Sub TextBox28_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox28.TextChanged
        If Not IsNumeric(TextBox28.Text) Then
            TextBox28.Text = "0"
            TextBox28.SelectionStart = TextBox28.Text.Length
        End If
    End Sub

    Private Sub TextBox26_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox26.TextChanged
        If Not IsNumeric(TextBox26.Text) Then
            TextBox26.Text = "0"
            TextBox26.SelectionStart = TextBox26.Text.Length
        End If
    End Sub

    Private Sub TextBox24_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox24.TextChanged
        If Not IsNumeric(TextBox24.Text) Then
            TextBox24.Text = "0"
            TextBox24.SelectionStart = TextBox24.Text.Length
        End If
    End Sub

    Private Sub TextBox25_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox25.TextChanged
        If Not IsNumeric(TextBox25.Text) Then
            TextBox25.Text = "0"
            TextBox25.SelectionStart = TextBox25.Text.Length
        End If
    End Sub

    Private Sub TextBox33_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox33.TextChanged
        If Not IsNumeric(TextBox33.Text) Then
            TextBox33.Text = "0"
            TextBox33.SelectionStart = TextBox33.Text.Length
        End If
    End Sub

    Private Sub TextBox34_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox34.TextChanged
        If Not IsNumeric(TextBox34.Text) Then
            TextBox34.Text = "0"
            TextBox34.SelectionStart = TextBox34.Text.Length
        End If
    End Sub

    Private Sub TextBox35_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox35.TextChanged
        If Not IsNumeric(TextBox35.Text) Then
            TextBox35.Text = "0"
            TextBox35.SelectionStart = TextBox35.Text.Length
        End If
    End Sub

    Private Sub TextBox30_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox30.TextChanged
        If Not IsNumeric(TextBox30.Text) Then
            TextBox30.Text = "0"
            TextBox30.SelectionStart = TextBox30.Text.Length
        End If
    End Sub

    Private Sub TextBox32_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox32.TextChanged
        If Not IsNumeric(TextBox32.Text) Then
            TextBox32.Text = "0"
            TextBox32.SelectionStart = TextBox32.Text.Length
        End If
    End Sub

    Private Sub TextBox31_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        If Not IsNumeric(TextBox31.Text) Then
            TextBox31.Text = "0"
            TextBox31.SelectionStart = TextBox31.Text.Length
        End If
    End Sub

    Private Sub TextBox39_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox39.TextChanged
        If Not IsNumeric(TextBox39.Text) Then
            TextBox39.Text = "0"
            TextBox39.SelectionStart = TextBox39.Text.Length
        End If
    End Sub

    Private Sub TextBox40_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox40.TextChanged
        If Not IsNumeric(TextBox40.Text) Then
            TextBox40.Text = "0"
            TextBox40.SelectionStart = TextBox40.Text.Length
        End If
    End Sub

    Private Sub TextBox41_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox41.TextChanged
        If Not IsNumeric(TextBox41.Text) Then
            TextBox41.Text = "0"
            TextBox41.SelectionStart = TextBox41.Text.Length
        End If
    End Sub

    Private Sub TextBox36_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox36.TextChanged
        If Not IsNumeric(TextBox36.Text) Then
            TextBox36.Text = "0"
            TextBox36.SelectionStart = TextBox36.Text.Length
        End If
    End Sub

    Private Sub TextBox38_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox38.TextChanged
        If Not IsNumeric(TextBox38.Text) Then
            TextBox38.Text = "0"
            TextBox38.SelectionStart = TextBox38.Text.Length
        End If
    End Sub

    Private Sub TextBox37_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox37.TextChanged
        If Not IsNumeric(TextBox37.Text) Then
            TextBox37.Text = "0"
            TextBox37.SelectionStart = TextBox37.Text.Length
        End If
    End Sub

    Private Sub TextBox45_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox45.TextChanged
        If Not IsNumeric(TextBox45.Text) Then
            TextBox45.Text = "0"
            TextBox45.SelectionStart = TextBox45.Text.Length
        End If
    End Sub

    Private Sub TextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged
        If Not IsNumeric(TextBox46.Text) Then
            TextBox46.Text = "0"
            TextBox46.SelectionStart = TextBox46.Text.Length
        End If
    End Sub

    Private Sub TextBox47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.TextChanged
        If Not IsNumeric(TextBox47.Text) Then
            TextBox47.Text = "0"
            TextBox47.SelectionStart = TextBox47.Text.Length
        End If
    End Sub

    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        If Not IsNumeric(TextBox42.Text) Then
            TextBox42.Text = "0"
            TextBox42.SelectionStart = TextBox42.Text.Length
        End If
    End Sub

    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        If Not IsNumeric(TextBox44.Text) Then
            TextBox44.Text = "0"
            TextBox44.SelectionStart = TextBox44.Text.Length
        End If
    End Sub

    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        If Not IsNumeric(TextBox43.Text) Then
            TextBox43.Text = "0"
            TextBox43.SelectionStart = TextBox43.Text.Length
        End If
    End Sub

    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        If Not IsNumeric(TextBox48.Text) Then
            TextBox48.Text = "0"
            TextBox48.SelectionStart = TextBox48.Text.Length
        End If
    End Sub

    Private Sub TextBox49_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.TextChanged
        If Not IsNumeric(TextBox49.Text) Then
            TextBox49.Text = "0"
            TextBox49.SelectionStart = TextBox49.Text.Length
        End If
    End Sub

    Private Sub TextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        If Not IsNumeric(TextBox50.Text) Then
            TextBox50.Text = "0"
            TextBox50.SelectionStart = TextBox50.Text.Length
        End If
    End Sub
End Class
