''' <summary>Forms 8, 12 and 13 and the menu items around them, opened as Form1 opens them.</summary>
Public Class FormsCTests

    Private Shared ReadOnly Gc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")

    ''' <summary>The tray's Exit starts GC-Backup, which writes its backup, and shows Form8;
    ''' its No keeps the program running (its Yes ends the process with End, so it is not pressed here).</summary>
    <Fact>
    Public Sub Form8ExitStartsTheBackupAndAsks()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Dim target = Path.Combine(Path.GetTempPath(), "formsC-backup")
                        If Directory.Exists(target) Then Directory.Delete(target, True)
                        Directory.CreateDirectory(target)
                        File.WriteAllText(Path.Combine(Gc, "backupsett.cb"), "True~" & target)
                        main.ExitToolStripMenuItem.PerformClick()
                        Pump()
                        Dim f = My.MyProject.Forms.Form8
                        Assert.True(f.Visible)
                        Dim until = Date.Now.AddSeconds(20)
                        Do While Directory.GetFiles(target, "backup-*.cb").Length = 0 And Date.Now < until
                            Pump(100)
                        Loop
                        Assert.Contains("users.cb|", File.ReadAllText(Directory.GetFiles(target, "backup-*.cb").Single()))
                        f.Button2.PerformClick()
                        Assert.False(f.Visible)
                        Assert.True(main.Visible)
                        File.Delete(Path.Combine(Gc, "backupsett.cb"))
                    End Sub)
    End Sub

    ''' <summary>PictureBox335 and the update menu open Form12 with the installed version.</summary>
    <Fact>
    Public Sub Form12ShowsTheInstalledVersion()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Click(main.PictureBox335)
                        Pump()
                        Dim f = My.MyProject.Forms.Form12
                        Assert.True(f.Visible)
                        Assert.Equal(GetType(Form1).Assembly.GetName().Version.ToString, f.Label2.Text)
                        Assert.StartsWith("7.9", f.Label2.Text)
                        f.Button2.PerformClick()
                        main.بروزرسانیToolStripMenuItem.PerformClick()
                        Pump()
                        Assert.True(My.MyProject.Forms.Form12.Visible)
                        My.MyProject.Forms.Form12.Close()
                    End Sub)
    End Sub

    ''' <summary>Label419 opens the customers' queue: an empty name is refused, a name is queued in
    ''' saf.cb and is there again when the form is reopened, and removing it empties the queue.</summary>
    <Fact>
    Public Sub Form13QueuesACustomer()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        File.Delete(Path.Combine(Gc, "saf.cb"))
                        Click(main.Label419)
                        Pump()
                        Dim f = My.MyProject.Forms.Form13
                        Assert.False(f.GroupBox56.Visible)
                        f.Button1.PerformClick()
                        Assert.Contains("نام مشتری را وارد نمایید", Messages)
                        f.ComboBox1.Text = "Ali Rezaei"
                        f.Button1.PerformClick()
                        Assert.StartsWith("Ali Rezaei - ", File.ReadAllText(Path.Combine(Gc, "saf.cb")))
                        f.Close()
                        Click(main.PictureBox208)
                        Pump()
                        f = My.MyProject.Forms.Form13
                        Assert.Equal(1, f.ListBox1.Items.Count)
                        f.ListBox1.SelectedIndex = 0
                        f.Button2.PerformClick()
                        Assert.Equal(0, f.ListBox1.Items.Count)
                        Assert.Equal("", File.ReadAllText(Path.Combine(Gc, "saf.cb")))
                        f.Close()
                    End Sub)
    End Sub

    ''' <summary>The background-colour item paints the tabs with the colour of ColorDialog1.</summary>
    <Fact>
    Public Sub TabsTakeTheChosenBackgroundColour()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        main.ColorDialog1.Color = Drawing.Color.Red
                        Dim closer As New Timer With {.Interval = 100}
                        AddHandler closer.Tick, Sub()
                                                    For Each d As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso x.Visible).ToList()
                                                        d.DialogResult = DialogResult.OK
                                                    Next
                                                End Sub
                        closer.Start()
                        main.رنگزمینهToolStripMenuItem.PerformClick()
                        closer.Stop()
                        Assert.Equal(Drawing.Color.Red.ToArgb(), main.TabPage1.BackColor.ToArgb())
                        Assert.Equal(Drawing.Color.Red.ToArgb(), main.TabPage8.BackColor.ToArgb())
                    End Sub)
    End Sub

End Class
