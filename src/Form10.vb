' Builds a snack basket from a product file and charges it to the current customer. Load fills
' ListBox9 from the "~"-separated records of kala.cb, each shown as its first two "-" fields.
' Button45 and Button46 add or remove basket lines, then re-add every line's price into kolsabad
' and TextBox9. Button1 adds that total to Form1's entry at index Form1.shd and appends the item
' names, so the basket must be final before it is pressed.
Public Class Form10
    Dim kvl As String()
    Dim sabad As String()
    Dim kolsabad As Integer = 0
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Val treats an empty or non-numeric stored amount as 0, so a first charge starts from
        ' zero.
        Form1.khadamatv(Form1.shd) = Val(Form1.khadamatv(Form1.shd)) + Val(TextBox9.Text)

        For i = 0 To ListBox10.Items.Count - 1
            Form1.khadamatvinf(Form1.shd) = Form1.khadamatvinf(Form1.shd) + " * " + ListBox10.Items(i).ToString.Split("-")(0)
        Next

        Me.Close()
    End Sub
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Form1.lice = "basic" Then
            GroupBox56.Visible = True
        End If
        ListBox9.Items.Clear()
        kvl = My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Game Club\kala.cb").Split("~")
        ' The loop stops before the last piece of the split, so that piece is never listed.
        For i = 0 To kvl.Length - 2
            ListBox9.Items.Add(kvl(i).Split("-")(0) + " - " + kvl(i).Split("-")(1))
        Next i

    End Sub

    Private Sub Button45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button45.Click
        If ListBox9.Items.Count > 0 Then
            If ListBox9.SelectedIndex > -1 Then
                kolsabad = 0
                ListBox10.Items.Add(ListBox9.SelectedItem)

                ' Example: "Tea - 5000" splits to "Tea " and " 5000"; Val skips the blank and adds
                ' 5000.
                For i = 0 To ListBox10.Items.Count - 1
                    sabad = ListBox10.Items(i).ToString.Split("-")
                    kolsabad = kolsabad + Val(sabad(1))
                Next
                TextBox9.Text = kolsabad
            End If
        End If
    End Sub

    Private Sub Button46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button46.Click
            kolsabad = 0
            ListBox10.Items.Remove(ListBox10.SelectedItem)

            For i = 0 To ListBox10.Items.Count - 1
                sabad = ListBox10.Items(i).ToString.Split("-")
                kolsabad = kolsabad + Val(sabad(1))
            Next
            TextBox9.Text = kolsabad
    End Sub

    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        ' Empty text also fails IsNumeric, so clearing the box shows "0" again.
        If Not (IsNumeric(TextBox9.Text)) Then
            TextBox9.Text = "0"
            TextBox9.SelectionStart = TextBox9.Text.Length
        End If

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form1.Enabled = True
        Me.Close()
    End Sub

    Private Sub Form10_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        End If
    End Sub
End Class
