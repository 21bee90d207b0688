''' <summary>
''' Drives the program's forms from a test. Mono keeps one message queue per thread, so every
''' test body runs on one thread that owns the forms. Mono shows MsgBox as a MessageBoxForm and
''' InputBox as a plain Form with one TextBox: each message text is kept in Messages, queued
''' answers are used in order, then OK (and an empty text for an InputBox).
''' </summary>
Friend Module Dialogs
    Friend ReadOnly Messages As New List(Of String)
    Friend ReadOnly Answers As New Queue(Of DialogResult)
    Friend ReadOnly Inputs As New Queue(Of String)
    ''' <summary>Paths typed into the open/save and folder dialogs, in order; with none queued a dialog is cancelled.</summary>
    Friend ReadOnly Paths As New Queue(Of String)
    Private WithEvents Clock As Timer
    Private ReadOnly Work As New Concurrent.BlockingCollection(Of Action)
    Private UiThread As Threading.Thread
    Private Pressing As Form

    ''' <summary>Runs a test's body on the forms' thread with fresh answers; throws what it threw.</summary>
    Friend Sub Run(ByVal body As Action)
        If UiThread Is Nothing Then
            UiThread = New Threading.Thread(Sub()
                                                For Each a In Work.GetConsumingEnumerable()
                                                    a()
                                                Next
                                            End Sub) With {.IsBackground = True}
            UiThread.SetApartmentState(Threading.ApartmentState.STA)
            UiThread.Start()
        End If
        Dim failure As Exception = Nothing
        Dim done As New Threading.ManualResetEvent(False)
        Work.Add(Sub()
                     Try
                         If Clock Is Nothing Then Clock = New Timer With {.Interval = 50}
                         Messages.Clear()
                         Answers.Clear()
                         Inputs.Clear()
                         Paths.Clear()
                         Clock.Start()
                         body()
                     Catch ex As Exception
                         failure = ex
                     End Try
                     done.Set()
                 End Sub)
        done.WaitOne()
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    Private Sub Clock_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Clock.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible Or Not f.Modal Then Continue For
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                f.DialogResult = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.OK)
            ElseIf f.GetType() Is GetType(Form) Then
                f.Controls.OfType(Of TextBox)().First().Text = If(Inputs.Count > 0, Inputs.Dequeue(), "")
                f.DialogResult = DialogResult.OK
            ElseIf f.GetType().Name = "DialogForm" And f IsNot Pressing Then
                AnswerFileDialog(f)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Mono's open/save dialog takes the queued path as if typed into its file name box and presses
    ''' its Open/Save button (so FileOk is raised as for a user); the folder dialog takes it as the
    ''' selected folder and presses OK. The press is posted, as Mono does not tick this Clock again
    ''' while it is in Clock_Tick, and FileOk may show a message box.
    ''' </summary>
    Private Sub AnswerFileDialog(ByVal f As Form)
        Const Hidden = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Dim owner = f.GetType().GetField("owner", Hidden).GetValue(f), press As Button
        If Not TypeOf owner Is FileDialog And Not TypeOf owner Is FolderBrowserDialog Then
            Return
        ElseIf Paths.Count = 0 Then
            f.DialogResult = DialogResult.Cancel
            Return
        ElseIf TypeOf owner Is FolderBrowserDialog Then
            GetType(FolderBrowserDialog).GetField("selectedPath", Hidden).SetValue(owner, Paths.Dequeue())
            press = GetType(FolderBrowserDialog).GetField("okButton", Hidden).GetValue(owner)
        Else
            CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(owner), ComboBox).Text = Paths.Dequeue()
            press = GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(owner)
        End If
        Pressing = f
        f.BeginInvoke(New MethodInvoker(Sub()
                                            Pressing = Nothing
                                            press.PerformClick()
                                        End Sub))
    End Sub

    ''' <summary>The program's main window, shown as My.Application shows it at start.</summary>
    Friend Function ShowMain() As Form1
        Dim f = My.MyProject.Forms.Form1
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>A click on a picture box or label, which have no PerformClick.</summary>
    Friend Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Lets the program's timers and queued events run for the given time.</summary>
    Friend Sub Pump(Optional ByVal milliseconds As Integer = 200)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub
End Module

''' <summary>
''' The tests share the program's one Form1 and its data folder, as a user's day does: they run in
''' a fixed order (classes, then tests, by name), so that each run meets the same state.
''' </summary>
Public Class ByName
    Implements ITestCollectionOrderer, Xunit.Sdk.ITestCaseOrderer

    Public Function OrderTestCollections(ByVal testCollections As IEnumerable(Of Xunit.Abstractions.ITestCollection)) As IEnumerable(Of Xunit.Abstractions.ITestCollection) Implements ITestCollectionOrderer.OrderTestCollections
        Return testCollections.OrderBy(Function(c) c.DisplayName, StringComparer.Ordinal)
    End Function

    Public Function OrderTestCases(Of TTestCase As Xunit.Abstractions.ITestCase)(ByVal testCases As IEnumerable(Of TTestCase)) As IEnumerable(Of TTestCase) Implements Xunit.Sdk.ITestCaseOrderer.OrderTestCases
        Return testCases.OrderBy(Function(t) t.TestMethod.Method.Name, StringComparer.Ordinal)
    End Function
End Class
