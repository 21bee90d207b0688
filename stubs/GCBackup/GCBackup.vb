' Stand-in for "GC-Backup.exe", the backup helper that club6 starts on exit, after ending any copy
' still running (Form1.CashRangeBackupAndTray.vb ExitToolStripMenuItem, Form1.MenusAndInvoices.vb
' ToolStripMenuItem11); the original is not to be had. When backupsett.cb
' (Form4.LoadResetAndBackup.vb: flag~folder) holds "True" as its flag, it packs the top-level .cb
' files of My Documents\Game Club into backup-day-month-year.cb in that folder, in the format of
' club6's own backup (name|content^ per file, Form1.CashRangeBackupAndTray.vb), which club6's
' restore reads back. Otherwise it does nothing. The file is written in one go.
Module GCBackup

    Sub Main()
        Dim folder As String = System.IO.Path.Combine(FileIO.SpecialDirectories.MyDocuments, "Game Club")
        Dim settFile As String = System.IO.Path.Combine(folder, "backupsett.cb")
        If Not FileIO.FileSystem.FileExists(settFile) Then Return
        Dim backupsett() As String = FileIO.FileSystem.ReadAllText(settFile).Split("~")
        If backupsett(0) <> "True" Then Return

        Dim backup As New System.Text.StringBuilder
        For Each file As String In FileIO.FileSystem.GetFiles(folder, FileIO.SearchOption.SearchTopLevelOnly, "*.cb")
            backup.Append(System.IO.Path.GetFileName(file) & "|" & FileIO.FileSystem.ReadAllText(file) & "^")
        Next
        Dim name As String = "backup-" & Now.Day.ToString & "-" & Now.Month.ToString & "-" & Now.Year.ToString & ".cb"
        FileIO.FileSystem.WriteAllText(System.IO.Path.Combine(backupsett(1), name), backup.ToString, False)
    End Sub

End Module
