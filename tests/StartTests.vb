<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Job 1: the program's start.</summary>
Public Class StartTests

    <Fact>
    Public Sub StartupFormComesUp()
        Dialogs.Run(Sub()
                        Dim main = My.MyProject.Forms.Form1
                        main.Show()
                        Pump()
                        Assert.True(main.Visible)
                        Assert.True(Directory.Exists(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")))
                    End Sub)
    End Sub

End Class
