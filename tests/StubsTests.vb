''' <summary>The jobs that run through the stand-ins under stubs/: the alert sound and the mail reports.</summary>
Public Class StubsTests

    Private Shared ReadOnly Gc As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")

    <Fact>
    Public Sub StationAlertPlaysItsSound()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        Dim activation = My.MyProject.Forms.Form6
                        activation.Show()
                        activation.TextBox2.Text = "demo"
                        activation.Button1.PerformClick()
                        ' The demo path starts the station clocks (already running once Part11's tabs are in).
                        main.Timer1.Start()
                        ' Form4's last sound ("alarm"); a missing sound file would throw out of the tick here.
                        main.dr = 3
                        main.alert(1) = "0"
                        main.onof(1) = 1
                        Try
                            Pump(1500)
                        Finally
                            main.onof(1) = 0
                        End Try
                        Assert.Contains("دستگاه شماره 1 ---- 0 دقیقه  ", My.MyProject.Forms.Form9.ListBox1.Items.Cast(Of String)())
                        My.MyProject.Forms.Form9.Close()
                    End Sub)
    End Sub

    <Fact>
    Public Sub ClosingReportMailIsRefusedOutsideTheProEdition()
        Dialogs.Run(Sub()
                        Dim main = ShowMain()
                        File.Delete(Path.Combine(Gc, "mailtext.cb"))
                        main.ارسالگزارشپایانیصندوقدرروزجاریبهمدیرمرکزToolStripMenuItem.PerformClick()
                        Pump()
                        Assert.Contains("امکان استفاده از این قابلیت فقط در نسخه حرفه ای موجود میباشد", Messages)
                        ' Timer5 and the daily report in Timer1 mail only in the "ultim" edition too.
                        Dim interval = main.Timer5.Interval
                        main.Timer5.Interval = 20
                        main.Timer5.Start()
                        Pump()
                        main.Timer5.Stop()
                        main.Timer5.Interval = interval
                        Assert.False(File.Exists(Path.Combine(Gc, "mailtext.cb")))
                        Assert.Empty(Process.GetProcessesByName("GameClub SendMail"))
                    End Sub)
    End Sub

End Class
