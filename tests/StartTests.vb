' Checks that the main form starts: it becomes visible, each main tab holds controls, the nested
' tab controls sit where expected, and the Game Club folder exists. The assembly attributes run
' the tests one at a time, ordered by club6.ByName.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
<Assembly: TestCollectionOrderer("club6.ByName", "club6.Tests")>
<Assembly: TestCaseOrderer("club6.ByName", "club6.Tests")>

''' <summary>The program's start.</summary>
Public Class StartTests

    <Fact>
    Public Sub StartupFormComesUp()
        Dialogs.Run(Sub()
                        Dim main = My.MyProject.Forms.Form1
                        main.Show()
                        Pump()
                        Assert.True(main.Visible)
                        ' Every main tab holds its controls; the snack bar (7) and rental (8) tabs hold their own tab controls.
                        Assert.All(main.TabControl1.TabPages.Cast(Of TabPage)(), Sub(p) Assert.NotEmpty(p.Controls))
                        ' Controls(1) depends on the order in which the controls were added to
                        ' these pages.
                        Assert.Same(main.TabControl2, main.TabControl1.TabPages(7).Controls(1))
                        Assert.Same(main.TabPage16, CType(main.TabControl1.TabPages(8).Controls(1), TabControl).TabPages(1))
                        Assert.True(Directory.Exists(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Game Club")))
                    End Sub)
    End Sub

End Class
