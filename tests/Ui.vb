Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as its Main does, on a thread of the tests' own, runs a test's body on
''' that thread once the main window shows, and answers the modal dialogs that the body opens.
''' </summary>
Friend Module Ui

    ''' <summary>
    ''' The settings file lives in a folder of the tests' own.
    ''' </summary>
    Friend ReadOnly ConfigHome As String = Path.Combine(Path.GetTempPath(), "viewer-tests-" & Guid.NewGuid().ToString("N"))

    ''' <summary>
    ''' Each modal dialog that opens is handed to the next answer; with none left, its Cancel
    ''' button (a message box: its first button) is pressed.
    ''' </summary>
    Friend Answers As New Queue(Of Action(Of Form))

    ''' <summary>
    ''' The texts of the message boxes that were answered.
    ''' </summary>
    Friend Messages As New List(Of String)

    Private _answered As New List(Of Form)

    Friend Function SettingsFile() As String
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", ConfigHome)
        Return New XmlSettings().GetFilePath()
    End Function

    ''' <summary>
    ''' Mono's forms post their asynchronous work to the first thread that ran a form, so every
    ''' start of the program runs on this one thread.
    ''' </summary>
    Private ReadOnly _starts As New Concurrent.BlockingCollection(Of Action)

    Private ReadOnly _thread As Thread = StartThread()

    Private Function StartThread() As Thread
        Dim worker As New Thread(
            Sub()
                For Each start As Action In _starts.GetConsumingEnumerable()
                    start()
                Next
            End Sub)
        worker.SetApartmentState(ApartmentState.STA)
        worker.IsBackground = True
        worker.Start()
        Return worker
    End Function

    Friend Sub WithProgram(ByVal body As Action(Of frmMain))
        SettingsFile()
        Messages.Clear()
        Dim failure As Exception = Nothing
        Dim main As frmMain = Nothing
        Dim ended As New ManualResetEventSlim()
        _starts.Add(
            Sub()
                Dim timer As New Windows.Forms.Timer With {.Interval = 50}
                AddHandler timer.Tick,
                    Sub()
                        For Each form As Form In Application.OpenForms
                            If TypeOf form Is frmMain AndAlso form.Visible Then main = CType(form, frmMain)
                        Next
                        If main IsNot Nothing Then timer.Stop()
                    End Sub
                timer.Start()
                ThreeD06_Viewer.My.MyProject.Application.Run(New String() {})
                timer.Dispose()
                ' The next start gets new ones, as a new process would.
                ThreeD06_Viewer.My.MyProject.Forms.frmOptions = Nothing
                ThreeD06_Viewer.My.MyProject.Forms.frmUpdater = Nothing
                ended.Set()
            End Sub)

        ' The body runs on the program's thread; the dialogs it opens are answered from messages
        ' posted to that thread, which their modal loops handle.
        Dim until As Date = Date.Now.AddSeconds(60)
        Do Until main IsNot Nothing OrElse Date.Now > until
            Thread.Sleep(50)
        Loop
        Assert.True(main IsNot Nothing, "the main window did not show")
        main.BeginInvoke(New MethodInvoker(
            Sub()
                Try
                    body(main)
                    WaitFor(Function() Not ThreeD06_Viewer.My.MyProject.Forms.frmUpdater.UpdateWorker.IsBusy)
                Catch ex As Exception
                    failure = ex
                End Try
                If Not main.IsDisposed Then main.Close()
            End Sub))
        Do Until ended.IsSet OrElse Date.Now > until
            Try
                main.BeginInvoke(New MethodInvoker(AddressOf AnswerDialogs))
            Catch
            End Try
            Thread.Sleep(50)
        Loop
        Answers.Clear()
        Assert.True(ended.IsSet, "the program did not end")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Pumps the message loop until the condition holds, as a person waits for the window.
    ''' </summary>
    Friend Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim until As Date = Date.Now.AddSeconds(20)
        Do Until condition() OrElse Date.Now > until
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
        Assert.True(condition(), "waited in vain")
    End Sub

    ''' <summary>
    ''' Answers a file dialog with the path, typed into its file name box.
    ''' </summary>
    Friend Function FileAnswer(ByVal fileName As String) As Action(Of Form)
        Return Sub(dialog)
                   For Each box As ComboBox In Controls(dialog).OfType(Of ComboBox)()
                       If box.DropDownStyle = ComboBoxStyle.DropDown Then box.Text = fileName
                   Next
                   CType(dialog.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    Private Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Dim all As New List(Of Control)
        For Each child As Control In parent.Controls
            all.Add(child)
            all.AddRange(Controls(child))
        Next
        Return all
    End Function

    ''' <summary>
    ''' Raises a control's event as the control itself does, through its protected On... method.
    ''' </summary>
    Friend Sub Raise(ByVal target As Control, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {e})
    End Sub

    Private Sub AnswerDialogs()
        For Each form As Form In Application.OpenForms
            If Not form.Modal OrElse _answered.Contains(form) Then Continue For
            _answered.Add(form)
            AddHandler form.VisibleChanged, Sub() _answered.Remove(form)
            Dim text As FieldInfo = form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(form)))
            If Answers.Count > 0 Then
                Answers.Dequeue()(form)
            ElseIf text IsNot Nothing Then
                CType(form.GetType().GetField("buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form), Button())(0).PerformClick()
            Else
                form.CancelButton.PerformClick()
            End If
            Exit For
        Next
    End Sub

End Module
