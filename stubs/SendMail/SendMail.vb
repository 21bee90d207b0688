' Stand-in for "GameClub SendMail.exe", the mail sender that club6 starts from its own folder
' (Form1.StationClock.vb daily report, Form1.MenusAndInvoices.vb closing report,
' Form1.LicenceMailAndRentals.vb Timer5); the original is not to be had. It mails what club6 leaves in My Documents\Game Club: mailtext.cb (HTML body),
' mailsubject.cb and mailset.cb (sender~password~recipient~mode~hour~minute~on, Form4.vb). The
' SMTP host comes from the environment: CLUB6_SMTP_HOST (port CLUB6_SMTP_PORT, default 25), or
' CLUB6_MAIL_PICKUP names a folder the message is written to as .eml. After a send it raises
' mailcounter.cb by one (club6 only reads it) and adds "date~subject~recipient" to maillog.cb.
Module SendMail

    Function Main() As Integer
        Dim folder As String = System.IO.Path.Combine(FileIO.SpecialDirectories.MyDocuments, "Game Club")
        Dim mailset() As String = FileIO.FileSystem.ReadAllText(System.IO.Path.Combine(folder, "mailset.cb")).Split("~")
        Dim subject As String = FileIO.FileSystem.ReadAllText(System.IO.Path.Combine(folder, "mailsubject.cb"))
        Dim body As String = FileIO.FileSystem.ReadAllText(System.IO.Path.Combine(folder, "mailtext.cb"))

        Dim client As New System.Net.Mail.SmtpClient
        Dim pickup As String = Environment.GetEnvironmentVariable("CLUB6_MAIL_PICKUP")
        Dim host As String = Environment.GetEnvironmentVariable("CLUB6_SMTP_HOST")
        If pickup <> "" Then
            client.DeliveryMethod = System.Net.Mail.SmtpDeliveryMethod.SpecifiedPickupDirectory
            client.PickupDirectoryLocation = pickup
        ElseIf host <> "" Then
            client.Host = host
            client.Port = 25
            If Environment.GetEnvironmentVariable("CLUB6_SMTP_PORT") <> "" Then client.Port = CInt(Environment.GetEnvironmentVariable("CLUB6_SMTP_PORT"))
            If mailset(1) <> "" Then client.Credentials = New System.Net.NetworkCredential(mailset(0), mailset(1))
        Else
            Console.Error.WriteLine("GameClub SendMail: no CLUB6_SMTP_HOST or CLUB6_MAIL_PICKUP set, mail not sent")
            Return 1
        End If

        Try
            Dim message As New System.Net.Mail.MailMessage(mailset(0), mailset(2))
            message.Subject = subject
            message.SubjectEncoding = System.Text.Encoding.UTF8
            message.Body = body
            message.BodyEncoding = System.Text.Encoding.UTF8
            message.IsBodyHtml = True
            client.Send(message)
        Catch ex As Exception
            Console.Error.WriteLine("GameClub SendMail: " & ex.Message)
            Return 1
        End Try

        Dim counterFile As String = System.IO.Path.Combine(folder, "mailcounter.cb")
        Dim counter As Integer = 0
        If FileIO.FileSystem.FileExists(counterFile) Then counter = Val(FileIO.FileSystem.ReadAllText(counterFile))
        FileIO.FileSystem.WriteAllText(counterFile, (counter + 1).ToString, False)
        FileIO.FileSystem.WriteAllText(System.IO.Path.Combine(folder, "maillog.cb"), Now.ToString & "~" & subject & "~" & mailset(2) & vbCrLf, True)
        Return 0
    End Function

End Module
