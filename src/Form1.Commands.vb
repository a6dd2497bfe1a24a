Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Project files"
    ''' <summary>
    ''' ListViewFileName becomes ProjectPath\Name Ext where that file exists. Otherwise a replicate
    ''' Name_1 Ext, Name_2 Ext ...: the only one, or the one the user picks. Otherwise it is ""
    ''' and a message names the missing file. Name may start with "\".
    ''' </summary>
    Friend Sub CheckFileExist(ByVal Name As String, ByVal Ext As String)
        ' The leading "\" is trimmed so that names given as "\TrueDadGenotype" and as "Paternity"
        ' both join ProjectPath with one separator. For example, "P" and "\TrueDadGenotype" give
        ' "P\TrueDadGenotype".
        Dim BaseName As String = ProjectPath & "\" & Name.TrimStart("\"c)
        ListViewFileName = BaseName & Ext
        If System.IO.File.Exists(ListViewFileName) Then Exit Sub
        Dim NumReplicate As Integer = 0
        ' This counts consecutive replicates from _1 and stops at the first gap. For example, with
        ' Name_1, Name_2 and Name_4 present, NumReplicate is 2 and Name_4 is never offered.
        Do While System.IO.File.Exists(BaseName & "_" & (NumReplicate + 1).ToString & Ext)
            NumReplicate += 1
        Loop
        If NumReplicate = 0 Then
            ListViewFileName = ""
            MyErrorMsgBox(BaseName & Ext & " does not exist!")
        ElseIf NumReplicate = 1 Then
            ListViewFileName = BaseName & "_1" & Ext
        Else
            Dim str As Object = ""
            GraphAssignment.myInputBoxInt(str, "Enter the replicate (1 to " & NumReplicate.ToString & ") to show", "Select a replicate", "1", 1, NumReplicate)
            ' An empty answer clears ListViewFileName, and callers treat that the same as a
            ' missing file.
            ListViewFileName = If(str Is "", "", BaseName & "_" & CStr(str) & Ext)
        End If
    End Sub

    ''' <summary>
    ''' Appends the name of the file shown to a window title, e.g. "Paternity (File=P.Paternity)".
    ''' </summary>
    Private Sub SetHeadString(ByRef HeadString As String, ByVal FileName As String)
        ' When the name has no separator, LastIndexOfAny returns -1 and the +1 keeps the whole
        ' name. "P\run.Paternity" gives "(File=run.Paternity)".
        HeadString = HeadString & " (File=" & FileName.Substring(FileName.LastIndexOfAny({"\"c, "/"c}) + 1) & ")"
    End Sub
#End Region

#Region "Main window"
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This is the same refresh that OpenProject, project closing and the run handlers call
        ' after they change state.
        ProjectSelectedChanged()
    End Sub

    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Answering No cancels the close and leaves the engine running.
        If MyProcessRunning Then
            If MsgBox("Colony is running! Stop the run and quit?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Enquiry") = MsgBoxResult.No Then
                e.Cancel = True
                Exit Sub
            End If
            ' The window is going: its engine's events must no longer reach it.
            myProcess.EnableRaisingEvents = False
            ' This stops the asynchronous reads that BeginOutputReadLine started in StartRunning.
            myProcess.CancelOutputRead()
            If Not myProcess.HasExited Then myProcess.Kill()
        End If
        ' Hiding the tray icon before exit removes it together with the window.
        NotifyIcon1.Visible = False
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub OpenProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenProjectToolStripMenuItem.Click, OpenToolStripButton.Click
        If FolderBrowserDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        OpenProject(FolderBrowserDialog1.SelectedPath)
    End Sub

    ''' <summary>
    ''' Opens the project in Folder: its counts from Colony2.dat (or Colony2_1.dat) and its data
    ''' files. A folder without either input file is not opened.
    ''' </summary>
    Friend Sub OpenProject(ByVal Folder As String)
        Dim InputFile As String = Folder & "\Colony2.dat"
        ' Colony2.dat is preferred, and the first replicate is used only when Colony2.dat is
        ' absent.
        If Not System.IO.File.Exists(InputFile) Then InputFile = Folder & "\Colony2_1.dat"
        If Not System.IO.File.Exists(InputFile) Then
            MyErrorMsgBox("Neither Colony2.dat nor Colony2_1.dat is in " & Folder & ": it is not a project folder!")
            Exit Sub
        End If
        ' ProjectPath must be set before the CountRows calls below, because CountRows builds its
        ' paths from it.
        SetProjectFolder(Folder)
        ' A simulated project holds only replicates, Colony2_1.dat, Colony2_2.dat ...
        NumRepeat = 0
        ' The loop only counts when the fallback file was chosen, so a folder with Colony2.dat
        ' keeps NumRepeat 0. Colony2_1, _2 and _3 give 3.
        Do While InputFile.EndsWith("_1.dat") AndAlso System.IO.File.Exists(Folder & "\Colony2_" & (NumRepeat + 1).ToString & ".dat")
            NumRepeat += 1
        Loop
        Dim Lines() As String = System.IO.File.ReadAllLines(InputFile)
        NumOffspring = CInt(FirstWords(Lines(2))(0))
        NumLoci = CInt(FirstWords(Lines(3))(0))
        NumSex = CInt(FirstWords(Lines(6))(0))
        AllowInbreeding = CInt(FirstWords(Lines(7))(0))
        Monogamy(0) = CInt(FirstWords(Lines(9))(0))
        Monogamy(1) = CInt(FirstWords(Lines(9))(1))
        ' Index 0 is the male side and 1 the female side, matching the file names. Each count
        ' leaves out the header line and is 0 when the file is absent.
        NumCandidate(0) = CountRows("MaleGenotype.txt")
        NumCandidate(1) = CountRows("FemaleGenotype.txt")
        NumKnownSibship(0) = CountRows("KnownPaternity.txt")
        NumKnownSibship(1) = CountRows("KnownMaternity.txt")
        NumExcParentage(0) = CountRows("ExcludedPaternity.txt")
        NumExcParentage(1) = CountRows("ExcludedMaternity.txt")
        NumExcSibship(0) = CountRows("ExcludedPaternalSibs.txt")
        NumExcSibship(1) = CountRows("ExcludedMaternalSibs.txt")
        ' The flag is set only after every count is read, and the refresh then sees the new
        ' project.
        ProjectSelected = True
        ProjectSelectedChanged()
    End Sub

    ''' <summary>ProjectPath is the folder and ProjectName its name.</summary>
    Private Sub SetProjectFolder(ByVal Folder As String)
        ' Trailing separators are trimmed first, so the name below is the last folder segment.
        ' "Data\Run1\" gives ProjectPath "Data\Run1" and ProjectName "Run1".
        ProjectPath = Folder.TrimEnd("\"c, "/"c)
        ProjectName = ProjectPath.Substring(ProjectPath.LastIndexOfAny({"\"c, "/"c}) + 1)
    End Sub

    Private Function FirstWords(ByVal Line As String) As String()
        ' Spaces, tabs and commas all separate words, and runs of them give no empty entries. "
        ' 12,\t3" gives {"12", "3"}.
        Return Line.Split({" "c, vbTab(0), ","c}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>The rows of a project data file after its header line, 0 where it is absent.</summary>
    Private Function CountRows(ByVal FileName As String) As Integer
        If Not System.IO.File.Exists(ProjectPath & "\" & FileName) Then Return 0
        ' Starting at -1 discounts the first non-blank line, the header, and blank lines are
        ' ignored anywhere. A header with three data rows gives 3.
        Dim Rows As Integer = -1
        For Each Line As String In System.IO.File.ReadAllLines(ProjectPath & "\" & FileName)
            If Line.Trim.Length > 0 Then Rows += 1
        Next
        ' A file that holds only blank lines leaves Rows at -1, which this turns into 0.
        Return Math.Max(Rows, 0)
    End Function

    Private Sub CloseProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseProjectToolStripMenuItem.Click
        ' Child windows are closed before the flag is cleared, so none keeps showing data of the
        ' closed project.
        For Each Child As Form In Me.MdiChildren
            Child.Close()
        Next
        ProjectSelected = False
        ProjectSelectedChanged()
    End Sub

    Private Sub NewProjectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewProjectToolStripMenuItem.Click, NewToolStripButton.Click
        ' Yes opens Form3 for an empirical dataset, No opens FormSimu, and Cancel does nothing.
        Dim Kind As MsgBoxResult = MsgBox("Is the new dataset empirical?" & vbCrLf & "Yes: an empirical dataset." & vbCrLf & "No: a simulated dataset.", MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question, "New Project")
        If Kind = MsgBoxResult.Cancel Then Exit Sub
        ' The description is saved and restored so that Open Project keeps its own prompt in the
        ' shared dialog.
        Dim Description As String = FolderBrowserDialog1.Description
        FolderBrowserDialog1.Description = "Select or make the folder of the new project"
        Dim Answer As DialogResult = FolderBrowserDialog1.ShowDialog()
        FolderBrowserDialog1.Description = Description
        If Answer <> DialogResult.OK Then Exit Sub
        ' Only the folder is set here. The counts and ProjectSelected stay as they were, since
        ' OpenProject is not called.
        SetProjectFolder(FolderBrowserDialog1.SelectedPath)
        ' CType gives both branches the common type Form, which If needs.
        Dim NewForm As Form = If(Kind = MsgBoxResult.Yes, CType(Form3, Form), FormSimu)
        NewForm.MdiParent = Me
        NewForm.Show()
    End Sub

    Private Sub ShowGenotypeData(ByVal FileName As String, ByVal FormTitle As String, ByVal Index As Integer)
        CheckFileExist(FileName, ".txt")
        ' An empty name means the file is missing or the replicate prompt was cancelled.
        If ListViewFileName.Length = 0 Then Exit Sub
        ' Indexes 11 and 12 fall in the range that ResultsInListView makes unsortable.
        Form5ListviewIndex = Index
        Dim head() As String = {"String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub OffspringGenotypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffspringGenotypeToolStripMenuItem.Click
        ShowGenotypeData("OffspringGenotype", "Offspring Genotype Data", 11)
    End Sub

    Private Sub MaleGenotypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaleGenotypeToolStripMenuItem.Click
        ShowGenotypeData("MaleGenotype", "Male Genotype Data", 12)
    End Sub

    Private Sub FemaleGenotypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FemaleGenotypeToolStripMenuItem.Click
        ShowGenotypeData("FemaleGenotype", "Female Genotype Data", 12)
    End Sub

    Private Sub TrueDadGtypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrueDadGtypeToolStripMenuItem.Click
        ' Dad and Mum use JType 1 and 2, so their titles get no note about highlighted
        ' differences.
        LoadTrueGenotype("Dad", 1)
    End Sub

    Private Sub TrueMumGtypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrueMumGtypeToolStripMenuItem.Click
        LoadTrueGenotype("Mum", 2)
    End Sub

    Private Sub TrueMaleGtypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrueMaleGtypeToolStripMenuItem.Click
        LoadTrueGenotype("Male", 3)
    End Sub

    Private Sub TrueFemaleGtypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrueFemaleGtypeToolStripMenuItem.Click
        LoadTrueGenotype("Female", 4)
    End Sub

    Private Sub TrueOffGtypeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrueOffGtypeToolStripMenuItem.Click
        LoadTrueGenotype("Offspring", 5)
    End Sub

    Private Sub SubStructureMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubStructureMenuItem.Click
        ' MdiParent is set on each call, before Show, so the window always opens inside this one.
        ProbSubStructure.MdiParent = Me
        ProbSubStructure.Show()
    End Sub

    Private Sub ShowRunningStatusPlotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowRunningStatusPlotToolStripMenuItem.Click
        FrmRealtime.MdiParent = Me
        FrmRealtime.Show()
    End Sub
#End Region

#Region "Run"
    Private Sub StartRunningToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartRunningToolStripMenuItem.Click
        ' A run needs Colony2.dat itself. A replicate-only folder from OpenProject cannot be run.
        If Not System.IO.File.Exists(ProjectPath & "\Colony2.dat") Then
            MyErrorMsgBox(ProjectPath & "\Colony2.dat does not exist!")
            Exit Sub
        End If
        ' Colony2.dat's path lines are brought in line with the project folder before the engine
        ' reads the file.
        CheckOutputFilePath()
        ' A new process for each run; the Handles clauses follow it.
        myProcess = New Process
        With myProcess.StartInfo
            ' The engine is looked for in the folder of this program's assembly, not in the
            ' project.
            .FileName = System.IO.Path.Combine(System.IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location), "Colony2.exe")
            ' The engine runs in the project folder, so its relative file names resolve there.
            .WorkingDirectory = ProjectPath
            ' Output can only be redirected when UseShellExecute is False.
            .UseShellExecute = False
            .CreateNoWindow = True
            .RedirectStandardOutput = True
        End With
        myProcess.EnableRaisingEvents = True
        ' Exited and OutputDataReceived are raised on the window's thread, so the handlers can
        ' touch controls directly.
        myProcess.SynchronizingObject = Me
        Form7.TextBox1.Clear()
        ' The chart starts afresh with the new run.
        FrmRealtime.FrmRealTimeNumPoint = 0
        myProcess.Start()
        ' Asynchronous reading can only begin after Start, and each line then arrives in
        ' myProcess_OutputDataReceived.
        myProcess.BeginOutputReadLine()
        MyProcessRunning = True
        ProcessStartingTime = myProcess.StartTime.ToString
        ' The refresh runs after MyProcessRunning is set, so the menus see the run as started.
        ProjectSelectedChanged()
    End Sub

    ''' <summary>
    ''' Each line of the engine goes to the running-status window. A progress line of 23 numbers
    ''' (the iterate, then the current and best value of each series) fills MidResult and redraws
    ''' the chart of the series chosen.
    ''' </summary>
    Private Sub myProcess_OutputDataReceived(ByVal sender As Object, ByVal e As DataReceivedEventArgs) Handles myProcess.OutputDataReceived
        ' Data is Nothing when the output stream closes at the end of the run.
        If e.Data Is Nothing Then Exit Sub
        Form7.TextBox1.AppendText(e.Data & vbCrLf)
        Dim Values() As String = e.Data.Split({" "c, vbTab(0)}, StringSplitOptions.RemoveEmptyEntries)
        Dim Numbers(22) As Single
        ' A line that does not have exactly 23 tokens, or has any token that is not a number,
        ' leaves MidResult untouched. Parsing finishes before anything is written.
        If Values.Length <> 23 Then Exit Sub
        For i As Integer = 0 To 22
            If Not Single.TryParse(Values(i), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Numbers(i)) Then Exit Sub
        Next
        ' Only row 1 of the first column receives the iterate.
        MidResult(1, 0) = Numbers(0)
        ' Series k takes tokens 2k+1 and 2k+2. Series 0 takes tokens 1 and 2, and series 10 takes
        ' tokens 21 and 22.
        For k As Integer = 0 To 10
            MidResult(k, 1) = Numbers(2 * k + 1)
            MidResult(k, 2) = Numbers(2 * k + 2)
        Next
        ' When the chart window is not open the lookup gives Nothing, and combo index 0 skips the
        ' redraw.
        Dim Plot As FrmRealtime = TryCast(Application.OpenForms("FrmRealtime"), FrmRealtime)
        If Plot IsNot Nothing AndAlso Plot.ComboBox1.SelectedIndex > 0 Then Plot.UpdateData(DatasetIndex(Plot.ComboBox1.SelectedIndex))
    End Sub

    Private Sub myProcess_Exited(ByVal sender As Object, ByVal e As System.EventArgs) Handles myProcess.Exited
        MyProcessRunning = False
        ProjectSelectedChanged()
    End Sub

    Private Sub StopRunningToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StopRunningToolStripMenuItem.Click
        ' Kill raises Exited, and myProcess_Exited then clears MyProcessRunning and refreshes the
        ' menus.
        If MyProcessRunning AndAlso Not myProcess.HasExited Then myProcess.Kill()
    End Sub
#End Region

#Region "Print"
    Private Sub PageSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        ' The dialog edits PrintPageSettings, and PrepareToPrint later copies it onto the
        ' document.
        PageSetupDialog1.PageSettings = PrintPageSettings
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub PrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click
        If Not PrepareToPrint() Then Exit Sub
        PrintPreviewDialog1.Document = PrintDocument1
        ' The preview puts a controller of its own on the document; Print needs the one it had.
        Dim Controller As Printing.PrintController = PrintDocument1.PrintController
        PrintPreviewDialog1.ShowDialog()
        PrintDocument1.PrintController = Controller
    End Sub

    Private Sub PrintToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem1.Click, PrintToolStripButton.Click
        If Not PrepareToPrint() Then Exit Sub
        PrintDialog1.Document = PrintDocument1
        If PrintDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' A page range is kept only for SomePages. Otherwise the zeros from PrepareToPrint mean
        ' that all pages print.
        If PrintDocument1.PrinterSettings.PrintRange = Printing.PrintRange.SomePages Then
            FirstPage = PrintDocument1.PrinterSettings.FromPage
            LastPage = PrintDocument1.PrinterSettings.ToPage
        End If
        PrintDocument1.Print()
    End Sub

    ''' <summary>
    ''' StringToPrint gets the table in the active window, Form5's grid or the list on the wizard's
    ''' page, a line per row, each cell padded to its column's width. False when there is none.
    ''' </summary>
    Private Function PrepareToPrint() As Boolean
        ' Both are cleared so that a table from an earlier print cannot carry over.
        ' DetermineColumnWidth measures the grid only when MyListView is Nothing.
        MyListView = Nothing
        MyDataGridView = Nothing
        Dim NumCol As Integer = 0
        If TypeOf ActiveMdiChild Is Form5 Then
            MyDataGridView = CType(ActiveMdiChild, Form5).DataGridView1
            NumCol = MyDataGridView.ColumnCount
        ElseIf TypeOf ActiveMdiChild Is Form3 Then
            For Each Item As Control In CType(ActiveMdiChild, Form3).TabControl1.SelectedTab.Controls
                ' If the selected tab holds several ListViews, the last one wins.
                If TypeOf Item Is ListView Then MyListView = CType(Item, ListView)
            Next
            If MyListView IsNot Nothing Then NumCol = MyListView.Columns.Count
        End If
        If NumCol = 0 Then
            MyErrorMsgBox("There is no table to print in the active window!")
            Return False
        End If
        ' ColumnWidth is sized here because DetermineColumnWidth fills it and does not allocate
        ' it.
        ReDim ColumnWidth(NumCol - 1)
        DetermineColumnWidth(ColumnWidth, NumCol)
        Dim Builder As New System.Text.StringBuilder
        Dim Cells(NumCol - 1) As String, i As Integer, j As Integer
        For j = 0 To NumCol - 1
            ' The grid's header line uses each column's Name.
            Cells(j) = If(MyListView Is Nothing, MyDataGridView.Columns(j).Name, MyListView.Columns(j).Text)
        Next
        AppendPrintLine(Builder, Cells)
        ' The bound is the row count minus 1, so an empty table prints only the header line.
        For i = 0 To If(MyListView Is Nothing, MyDataGridView.RowCount, MyListView.Items.Count) - 1
            For j = 0 To NumCol - 1
                If MyListView IsNot Nothing Then
                    ' Items with fewer subitems than columns are padded with "" so every line has
                    ' NumCol cells.
                    Cells(j) = If(j < MyListView.Items(i).SubItems.Count, MyListView.Items(i).SubItems(j).Text, "")
                Else
                    Cells(j) = MyDataGridView.Rows(i).Cells(j).Value.ToString
                End If
            Next
            AppendPrintLine(Builder, Cells)
        Next
        StringToPrint = Builder.ToString
        PrintDocument1.DefaultPageSettings = PrintPageSettings
        FirstPage = 0
        ' Zeros mean no page range, and the Print dialog path sets real bounds afterwards.
        LastPage = 0
        Return True
    End Function

    ''' <summary>The first column is left-aligned, the others right-aligned to their widths.</summary>
    Private Sub AppendPrintLine(ByVal Builder As System.Text.StringBuilder, ByVal Cells() As String)
        For j As Integer = 0 To Cells.Length - 1
            ' With widths {5, 4}, cells "ab" and "7" give "ab   " followed by "   7".
            Builder.Append(If(j = 0, Cells(j).PadRight(ColumnWidth(j)), Cells(j).PadLeft(ColumnWidth(j))))
        Next
        ' PrintPage splits the text on this vbLf.
        Builder.Append(vbLf)
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        CurrentLineNumber = 0
        currPage = 0
    End Sub

    ''' <summary>
    ''' Prints as many lines as fit within the margins. Pages outside FirstPage .. LastPage, when a
    ''' range was chosen, are passed over.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The trailing vbLf is trimmed so the split yields no empty last line.
        Dim Lines() As String = StringToPrint.TrimEnd(vbLf(0)).Split(vbLf(0))
        Dim LineHeight As Single = PrintFont.GetHeight(e.Graphics)
        Dim LinesPerPage As Integer = Math.Max(1, CInt(Math.Floor(e.MarginBounds.Height / LineHeight)))
        Dim Printed As Boolean = False
        Do Until Printed OrElse CurrentLineNumber >= Lines.Length
            currPage += 1
            Printed = FirstPage = 0 OrElse currPage >= FirstPage
            For k As Integer = 0 To LinesPerPage - 1
                If CurrentLineNumber >= Lines.Length Then Exit For
                If Printed Then e.Graphics.DrawString(Lines(CurrentLineNumber), PrintFont, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top + k * LineHeight)
                CurrentLineNumber += 1
            Next
        Loop
        ' With a range, printing stops after LastPage even when lines remain.
        e.HasMorePages = CurrentLineNumber < Lines.Length AndAlso (FirstPage = 0 OrElse currPage < LastPage)
    End Sub
#End Region

End Class
