''' <summary>
''' Drives runs of the engine from the main window's Run menu on a fresh copy of the test project,
''' inside UI.Run so that clicks and dialogs happen on the window thread. Each test starts a run and
''' then polls with WaitFor until the window reports no process, or until the status text shows the
''' finished line. It then checks the menu state, the parsed output against MyModule.MidResult, the
''' realtime plot, the prompt on quitting mid-run, and how Colony2.dat is rewritten before a run.
''' </summary>
Public Class RunTests
    Private Shared ReadOnly Property Status As TextBox
        Get
            Return Colony.My.MyProject.Forms.Form7.TextBox1
        End Get
    End Property

    ''' <summary>
    ''' Polls every 20 ms for at most 30 seconds. Application.DoEvents keeps the window thread,
    ''' which the test code itself occupies, handling queued messages, so that state updated through
    ''' that thread can change while the test waits.
    ''' </summary>
    Private Shared Sub WaitFor(condition As Func(Of Boolean))
        Dim limit = DateTime.Now.AddSeconds(30)
        Do Until condition() OrElse DateTime.Now > limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        ' Checks the condition again rather than trusting the loop, because the loop also ends on
        ' timeout, and a timeout must fail the test.
        Assert.True(condition())
    End Sub

    <Fact>
    Public Sub ARunShowsTheEngineOutputAndChartsItUntilItEnds()
        UI.Run(Sub()
                   Project.Open()
                   Main.StartRunningToolStripMenuItem.PerformClick()
                   Assert.True(Main.MyProcessRunning)
                   Assert.False(Main.StartRunningToolStripMenuItem.Enabled)
                   Assert.True(Main.StopRunningToolStripMenuItem.Enabled)
                   Main.ShowRunningStatusToolStripMenuItem.PerformClick()
                   Main.ShowRunningStatusPlotToolStripMenuItem.PerformClick()
                   Dim plot = Colony.My.MyProject.Forms.FrmRealtime
                   plot.ComboBox1.SelectedIndex = 1
                   ' Waits for the process to end and, separately, for the finished line, so the
                   ' status checks below do not read the box before that line is there.
                   WaitFor(Function() Not Main.MyProcessRunning)
                   WaitFor(Function() Status.Text.Contains("Colony2 finished"))
                   Assert.True(Main.StartRunningToolStripMenuItem.Enabled)
                   Assert.False(Main.StopRunningToolStripMenuItem.Enabled)
                   Dim lines = Status.Lines.Where(Function(l) l <> "").ToArray()
                   Assert.Equal(6, lines.Length)
                   ' Blank lines were dropped above, so lines(4) is the fifth non-blank line. It
                   ' is split on single spaces and parsed with the invariant culture, so a decimal
                   ' point reads the same under any locale.
                   Dim last = lines(4).Split(" "c).Select(Function(v) Single.Parse(v, Globalization.CultureInfo.InvariantCulture)).ToArray()
                   Assert.Equal(last(0), MyModule.MidResult(1, 0))
                   ' The line needs 23 values: last(0) matches MidResult(1, 0), then a pair for
                   ' each k from 0 to 10 at 2k+1 and 2k+2. For example, k = 10 compares last(21)
                   ' and last(22) with MidResult(10, 1) and MidResult(10, 2).
                   For k = 0 To 10
                       Assert.Equal(last(2 * k + 1), MyModule.MidResult(k, 1))
                       Assert.Equal(last(2 * k + 2), MyModule.MidResult(k, 2))
                   Next
                   Assert.Equal(5, plot.FrmRealTimeNumPoint)
                   Assert.NotNull(plot.winChartViewer1.Image)
                   ' A second run, the plot still open, charts that run alone.
                   Main.StartRunningToolStripMenuItem.PerformClick()
                   ' A count still at 5 after the second run shows that the first run's points are
                   ' not added to it.
                   WaitFor(Function() Status.Text.Contains("Colony2 finished"))
                   Assert.Equal(5, plot.FrmRealTimeNumPoint)
               End Sub)
    End Sub

    <Fact>
    Public Sub StopRunningEndsTheRunAndQuittingAsksFirst()
        UI.Run(Sub()
                   Project.Open()
                   Main.StartRunningToolStripMenuItem.PerformClick()
                   ' The No is queued before Close, so the quit prompt gets No, the close is
                   ' cancelled, and both the window and the engine stay up.
                   UI.Answer(DialogResult.No)
                   Main.Close()
                   Assert.Contains("Stop the run and quit?", UI.Seen.Last())
                   Assert.True(Main.Visible)
                   Assert.True(Main.MyProcessRunning)
                   Main.StopRunningToolStripMenuItem.PerformClick()
                   WaitFor(Function() Not Main.MyProcessRunning)
                   Assert.DoesNotContain("Colony2 finished", Status.Text)
                   Assert.True(Main.StartRunningToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksDuringARunAndQuitsWhenTheRunEndedBeforeTheAnswer()
        UI.Run(Sub()
                   Project.Open()
                   ' Keeps the instance in a local because, once it is disposed, the My.Forms
                   ' default instance behind Main would hand back a new Form1.
                   Dim window = Main
                   window.StartRunningToolStripMenuItem.PerformClick()
                   Dim engine = CType(GetType(Form1).GetProperty("myProcess", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(window), Diagnostics.Process)
                   ' The answer holds the prompt open until the engine exits by itself, so Yes
                   ' arrives only after the run has ended.
                   UI.Answer(Sub(f)
                                 Do Until engine.HasExited
                                     Threading.Thread.Sleep(20)
                                 Loop
                                 f.DialogResult = DialogResult.Yes
                             End Sub)
                   window.ExitToolStripMenuItem.PerformClick()
                   Assert.Contains("Stop the run and quit?", UI.Seen.Last())
                   Assert.True(window.IsDisposed)
               End Sub)
    End Sub

    <Fact>
    Public Sub StartRunningMendsOnlyThePathLinesOfAnotherFolder()
        UI.Run(Sub()
                   Dim path = Project.Open()
                   Dim input = IO.Path.Combine(path, "Colony2.dat")
                   Dim before = IO.File.ReadAllLines(input)
                   Main.StartRunningToolStripMenuItem.PerformClick()
                   Main.StopRunningToolStripMenuItem.PerformClick()
                   WaitFor(Function() Not Main.MyProcessRunning)
                   Dim after = IO.File.ReadAllLines(input)
                   ' The first two lines become the quoted project folder followed by \Proj. The
                   ' other lines keep their text, and any lines past the original count must be
                   ' blank.
                   Assert.Equal({"'" & path & "\Proj'", "'" & path & "\Proj'"}, after.Take(2))
                   Assert.Equal(before.Skip(2), after.Skip(2).Take(before.Length - 2))
                   Assert.All(after.Skip(before.Length), Sub(l) Assert.Equal("", l))
                   Dim written = IO.File.GetLastWriteTimeUtc(input)
                   ' Sleeps past one second so that a rewrite on the next start would show up as a
                   ' later write time, even where file times are kept to the second.
                   Threading.Thread.Sleep(1100)
                   Main.StartRunningToolStripMenuItem.PerformClick()
                   Main.StopRunningToolStripMenuItem.PerformClick()
                   WaitFor(Function() Not Main.MyProcessRunning)
                   Assert.Equal(written, IO.File.GetLastWriteTimeUtc(input))
                   Assert.Equal(after, IO.File.ReadAllLines(input))
                   ' A file of blank lines is a read error.
                   IO.File.WriteAllLines(input, {"", " "})
                   Main.StartRunningToolStripMenuItem.PerformClick()
                   Assert.Contains("Error in reading Colony2.dat file!", UI.Seen.Last())
                   WaitFor(Function() Not Main.MyProcessRunning)
               End Sub)
    End Sub
End Class
