Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs test code on one UI thread with a message loop (the program's default form instances
''' belong to the thread that made them), and answers and records the message boxes it shows.
''' </summary>
Friend Module Ui
    ''' <summary>The program's default form instances and its settings; the instances belong to the
    ''' thread that reads them, so read them inside Run.</summary>
    Friend ReadOnly Property Forms As Global.QuaveNix.My.MyProject.MyForms
        Get
            Return Global.QuaveNix.My.MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property Settings As Global.QuaveNix.My.MySettings
        Get
            Return Global.QuaveNix.My.MySettings.Default
        End Get
    End Property

    ''' <summary>Texts of the message boxes answered, oldest first.</summary>
    Public ReadOnly Messages As New List(Of String)
    ''' <summary>Answers for the next message boxes; an empty queue answers Yes (OK for an OK box).</summary>
    Public ReadOnly Answers As New Queue(Of DialogResult)
    ''' <summary>The answer given to any other modal dialog, such as a file dialog (OK picks the name it holds).</summary>
    Public DialogAnswer As DialogResult = DialogResult.Cancel

    Private ReadOnly host As Control = StartHost()
    Private ReadOnly textField As FieldInfo = GetType(MessageBox).GetNestedType("MessageBoxForm", BindingFlags.NonPublic).GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
    Private ReadOnly answered As New HashSet(Of Form)

    Private Function StartHost() As Control
        Dim ready As New ManualResetEvent(False)
        Dim made As Control = Nothing
        Dim thread As New Thread(Sub()
                                     made = New Control()
                                     made.CreateControl()
                                     Dim handle = made.Handle
                                     Dim timer As New System.Windows.Forms.Timer With {.Interval = 40}
                                     AddHandler timer.Tick, Sub() AnswerDialogs()
                                     timer.Start()
                                     ready.Set()
                                     ' Without a handler Mono's default dialog ends the loop (e.g. on painting a disposed MDI child).
                                     AddHandler Application.ThreadException, Sub(sender, e) Console.Error.WriteLine(e.Exception)
                                     ' The program's forms call Application.Exit when they close;
                                     ' the loop starts again so the tests can go on.
                                     Do
                                         Application.Run()
                                     Loop
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
        Return made
    End Function

    Private Sub AnswerDialogs()
        For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
            ' A dialog without its window yet takes no BeginInvoke: it is answered on a later tick.
            SyncLock answered
                If Not open.Modal OrElse Not open.IsHandleCreated OrElse Not answered.Add(open) Then Continue For
            End SyncLock
            Dim answer = DialogAnswer
            If textField.DeclaringType.IsInstanceOfType(open) Then
                SyncLock Messages
                    Messages.Add(CStr(textField.GetValue(open)))
                    answer = If(Answers.Count > 0, Answers.Dequeue(), DialogResult.Yes)
                End SyncLock
            End If
            ' Mono's file dialog returns OK only from its own Open or Save button, and shows the
            ' same window each time it opens, so the window is forgotten once answered.
            Dim accept = If(answer = DialogResult.OK, open.AcceptButton, Nothing)
            open.BeginInvoke(Sub()
                                 If accept IsNot Nothing Then accept.PerformClick() Else open.DialogResult = answer
                                 SyncLock answered
                                     answered.Remove(open)
                                 End SyncLock
                             End Sub)
        Next
    End Sub

    ''' <summary>Runs the action on the UI thread and rethrows what it throws.</summary>
    Public Sub Run(ByVal action As Action)
        Dim failure As Exception = Nothing
        host.Invoke(Sub()
                        Try
                            action()
                        Catch ex As Exception
                            failure = ex
                        End Try
                    End Sub)
        If failure IsNot Nothing Then Throw New TargetInvocationException(failure.Message, failure)
    End Sub

    Public Function Run(Of T)(ByVal func As Func(Of T)) As T
        Dim result As T
        Run(Sub() result = func())
        Return result
    End Function

    ''' <summary>Lets the UI thread handle what is queued for the given time.</summary>
    Public Sub Pump(Optional ByVal milliseconds As Integer = 200)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do
            Run(Sub() Application.DoEvents())
            Thread.Sleep(20)
        Loop While Date.Now < until
    End Sub

    ''' <summary>Shows the main window and waits for the update check that a new one starts at
    ''' load: the check's message box disables every window while it is open, and a click made
    ''' meanwhile does nothing. Called before Reset, the check's own message is forgotten.</summary>
    Public Sub ShowMain()
        Run(Sub() Forms.MainForm.Show())
        Dim until = Date.Now.AddSeconds(20)
        Do While Run(Function() Forms.MainForm.BackgroundWorker1.IsBusy)
            Assert.True(Date.Now < until, "the update check did not end")
            Pump(100)
        Loop
    End Sub

    ''' <summary>Closes the form after queued work has run, and lets its closing run.</summary>
    Public Sub Close(ByVal form As Func(Of Form))
        Pump(300)
        Run(Sub() form().Close())
        Pump(300)
    End Sub

    ''' <summary>Raises a protected On... event method, as the user's click or key would.</summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, Optional ByVal args As EventArgs = Nothing)
        args = If(args, EventArgs.Empty)
        Run(Sub() target.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {args.GetType()}, Nothing).Invoke(target, {args}))
    End Sub

    ''' <summary>Selects and focuses the row with the given ID, as a click would.</summary>
    Public Sub Pick(ByVal list As ListView, ByVal id As String)
        Run(Sub()
                Dim row = list.Items.Cast(Of ListViewItem).First(Function(r) r.Text = id)
                list.SelectedItems.Clear()
                row.Focused = True
                row.Selected = True
            End Sub)
    End Sub

    ''' <summary>Clicks just right of a toolbar item and types, as the user fills the box that stands
    ''' there; moving the focus on later raises the box's Leave.</summary>
    Public Sub TypeRightOf(ByVal item As ToolStripItem, ByVal text As String)
        Run(Sub()
                Dim box = item.Owner.GetChildAtPoint(New Point(item.Bounds.Right + 8, item.Bounds.Top + item.Height \ 2), GetChildAtPointSkip.Invisible)
                Assert.True(box IsNot Nothing AndAlso box.Focus(), "no box to type in right of " & item.Text)
                box.Text = text
            End Sub)
    End Sub

    ''' <summary>Types into the box key by key as Mono hands typed keys to it (WM_CHAR), without
    ''' waiting for what the keys start.</summary>
    Public Sub TypeKeys(ByVal box As Control, ByVal text As String)
        Dim wndProc = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        box.BeginInvoke(Sub()
                            box.Focus()
                            For Each key As Char In text
                                wndProc.Invoke(box, {Message.Create(box.Handle, &H102, New IntPtr(AscW(key)), IntPtr.Zero)})
                            Next
                        End Sub)
    End Sub

    ''' <summary>Forgets the recorded messages and queued answers.</summary>
    Public Sub Reset()
        SyncLock Messages
            Messages.Clear()
            Answers.Clear()
        End SyncLock
        DialogAnswer = DialogResult.Cancel
    End Sub
End Module
