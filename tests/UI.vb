Imports System.Threading

''' <summary>
''' Runs test code on one window thread, as the program runs, and answers the modal dialogs that
''' the code under test opens: each dialog is handed to the next queued answer, or closed with
''' Cancel when none is queued, and its caption and text are kept in Seen, as are the exceptions
''' that reach the window thread's message loop.
''' </summary>
Module UI
    Private Host As Control
    Private ReadOnly Answers As New Collections.Generic.Queue(Of Action(Of Form))
    Public ReadOnly Seen As New Collections.Generic.List(Of String)

    Private Sub Start()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                Host = New Control()
                                Host.CreateControl()
                                AddHandler Application.ThreadException, Sub(s, e) Seen.Add("exception: " & e.Exception.Message)
                                Dim tick As New Windows.Forms.Timer With {.Interval = 100}
                                AddHandler tick.Tick, AddressOf AnswerDialog
                                tick.Start()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
        ' The window thread closes its windows and ends before the runtime shuts down: under Mono the
        ' shutdown otherwise finalizes them while the thread is being aborted.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            Host.Invoke(New Action(AddressOf Application.ExitThread))
                                                            t.Join()
                                                        End Sub
    End Sub

    Public Sub Run(action As Action)
        SyncLock Answers
            If Host Is Nothing Then Start()
        End SyncLock
        Reset()
        Host.Invoke(action)
    End Sub

    ''' <summary>Forgets the dialogs seen and the answers not used.</summary>
    Public Sub Reset()
        Seen.Clear()
        Answers.Clear()
    End Sub

    ''' <summary>Queues the answer for the next dialog.</summary>
    Public Sub Answer(what As Action(Of Form))
        Answers.Enqueue(what)
    End Sub

    Public Sub Answer(result As DialogResult)
        Answer(Sub(f) f.DialogResult = result)
    End Sub

    ''' <summary>Answers an input box with the text given.</summary>
    Public Sub Type(text As String)
        Answer(Sub(f)
                   Dim box = AllControls(f).OfType(Of TextBox)().First()
                   box.Text = text
                   f.AcceptButton.PerformClick()
               End Sub)
    End Sub

    ''' <summary>Answers a file dialog with the file given, as a user types it and clicks Open.</summary>
    Public Sub Open(file As String)
        Answer(Sub(f)
                   AllControls(f).OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   AllControls(f).OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
               End Sub)
    End Sub

    Public Function AllControls(c As Control) As Collections.Generic.IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(AllControls(x)))
    End Function

    Private Sub AnswerDialog(sender As Object, e As EventArgs)
        Dim dialog = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If dialog Is Nothing Then Exit Sub
        Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Seen.Add(dialog.Text & ": " & If(text Is Nothing, "", text.GetValue(dialog)))
        Try
            If Answers.Count > 0 Then
                Answers.Dequeue()(dialog)
                Exit Sub
            End If
        Catch ex As Exception
            Seen.Add("answer failed: " & ex.Message)
        End Try
        dialog.DialogResult = DialogResult.Cancel
    End Sub
End Module
