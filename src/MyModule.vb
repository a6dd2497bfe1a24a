' Holds the program-wide state that the forms share: the open project's name and path, recent
' projects, per-sex dataset counts, allele tables and run settings. It also provides helpers that
' move data between text files and ListViews. ProjectSelectedChanged reads these globals, together
' with which data and result files exist under ProjectPath, to set Form1's menu items, so it must
' run after they are loaded or changed. LoadListViewFile reads the file named by the global
' ListViewFileName into a ListView and reports errors to Form3's status strip.
' FromListViewToTextFile and AppendInput write ListView rows back out as text. FindSPT, FileInUse
' and UniToAsciiString are small standalone utilities.
Imports System.Text

Module MyModule
    Public WorkingDir As String

    Public CurrentDir As String = System.IO.Directory.GetCurrentDirectory() ' for future developement
    Public ProjectName As String = ""
    Public ProjectPath As String

    ''' <summary>
    ''' Declared with upper bound 5, so it has six slots, indices 0 to 5.
    ''' </summary>
    Public RecentProjects(5) As String
    Public NumberRecentProjects As Short

    Public ListViewColumnWidth As Integer = 40
    Public ListViewFileName As String = ""

    Public NumLoci As Integer
    Public NumOffspring As Integer
    Public MaxNumAllele As Integer
    ''' <summary>
    ''' Index 0 goes with the male and paternal menu items and index 1 with the female and maternal
    ''' ones, as ProjectSelectedChanged uses them; the sibship, exclusion and Monogamy arrays below
    ''' follow the same pairing.
    ''' </summary>
    Public NumCandidate(1) As Integer
    Public NumKnownSibship(1) As Integer
    Public NumExcParentage(1) As Integer
    ''' <summary>
    ''' In ProjectSelectedChanged, a value of 0 in either element enables the half-sib menus.
    ''' </summary>
    Public Monogamy(1) As Integer
    Public NumExcSibship(1) As Integer
    Public NumRepeat As Integer
    Public NumAllele(0) As Integer
    Public AlleleFre(,) As Double
    Public Allele(,) As String
    Public AlleleFreKnownQ As Boolean
    Public ProjectSelected As Boolean = False
    Public Form5ListviewIndex As Integer 'To keep track of Form5's listview update
    ''' <summary>
    ''' Declared as 11 by 3, with indices 0 to 10 and 0 to 2.
    ''' </summary>
    Public MidResult(10, 2) As Single
    Public DatasetIndex(15) As Short
    Public DomHapDip As Integer
    Public Form10TextBoxFileName As String
    ''' <summary>
    ''' A fixed en-GB culture, so anything formatted or parsed with it does not depend on the
    ''' machine's regional settings.
    ''' </summary>
    Public culture As System.Globalization.CultureInfo = New System.Globalization.CultureInfo("en-GB")
    Public CrrtPrjt As String = ""
    Public ProcessStartingTime As String
    Public NumThreads As Integer
    Public AllowInbreeding As Integer
    Public NumSex As Integer
    ''' <summary>
    ''' LoadListViewFile caps each parsed line at twice this value plus one token: with 25, MaxLoci
    ''' is 50, so a line keeps at most 51 tokens.
    ''' </summary>
    Public NumShowLoci As Integer = 25

    ''' <summary>
    ''' Recomputes the Enabled and Visible state of Form1's menus and toolbar buttons from
    ''' ProjectSelected, the run state, the dataset counts and the files present on disk.
    ''' Project-management items and data/result items are set as opposites of each other. Call it
    ''' whenever ProjectSelected changes, a run starts or stops, or files are written.
    ''' </summary>
    Public Sub ProjectSelectedChanged()
        With Form1
            .RunToolStripMenuItem.Enabled = ProjectSelected
            .ViewDataToolStripMenuItem.Enabled = ProjectSelected
            .ViewResultsToolStripMenuItem.Enabled = ProjectSelected
            .CloseProjectToolStripMenuItem.Enabled = ProjectSelected
            .NewProjectToolStripMenuItem.Enabled = Not (ProjectSelected)
            .OpenProjectToolStripMenuItem.Enabled = Not (ProjectSelected)
            .RecentProjectsToolStripMenuItem.Enabled = Not (ProjectSelected)
            .OpenToolStripButton.Enabled = Not (ProjectSelected)
            .NewToolStripButton.Enabled = Not (ProjectSelected)

            If ProjectSelected Then
                ' Only the first six characters of the title are kept before the suffix is added,
                ' so repeated calls replace the project suffix instead of stacking it. The title
                ' must be at least six characters long, or Substring throws.
                .Text = .Text.Substring(0, 6) + " (Project: " + ProjectName + ")"
            Else
                .Text = .Text.Substring(0, 6)
                ' Clearing the name and path here makes every later file check in this method run
                ' against an empty ProjectPath.
                ProjectName = ""
                ProjectPath = ""
            End If

            If ProjectSelected Then
                ' While a process runs, Stop and the status views are enabled and Start is
                ' disabled. Assignments and the status plot also need NumRepeat to be 0.
                .StopRunningToolStripMenuItem.Enabled = .MyProcessRunning
                .StartRunningToolStripMenuItem.Enabled = Not (.MyProcessRunning)
                .ShowRunningStatusToolStripMenuItem.Enabled = .MyProcessRunning
                .ShowAssignmentsToolStripMenuItem.Enabled = (.MyProcessRunning And NumRepeat = 0)
                .ShowRunningStatusPlotToolStripMenuItem.Enabled = (.MyProcessRunning And NumRepeat = 0)

            Else
                .StartRunningToolStripMenuItem.Enabled = False
                .StopRunningToolStripMenuItem.Enabled = False
                .ShowRunningStatusToolStripMenuItem.Enabled = False
                .ShowAssignmentsToolStripMenuItem.Enabled = False
                .ShowRunningStatusPlotToolStripMenuItem.Enabled = False
            End If

            Dim DiskDataExistQ As Boolean = ProjectPath <> ""
            ' Data views count as available once the offspring genotype file exists, either as the
            ' plain name or as the _1 variant.
            If DiskDataExistQ Then DiskDataExistQ = IO.File.Exists(ProjectPath & "/OffspringGenotype.txt") Or IO.File.Exists(ProjectPath & "/OffspringGenotype_1.txt")
            .OffspringGenotypeToolStripMenuItem.Enabled = DiskDataExistQ
            .AlleleFrequencyToolStripMenuItem.Enabled = DiskDataExistQ
            .MarkerTypeErrorRateToolStripMenuItem.Enabled = DiskDataExistQ
            .ParametersToolStripMenuItem.Enabled = IO.File.Exists(ProjectPath & "\ProjectInformation.txt")
            .MaleGenotypeToolStripMenuItem.Enabled = DiskDataExistQ
            .FemaleGenotypeToolStripMenuItem.Enabled = DiskDataExistQ
            .KnownPaternalSibToolStripMenuItem.Enabled = DiskDataExistQ
            .KnownMaternalSibToolStripMenuItem.Enabled = DiskDataExistQ
            .ExcPaternityToolStripMenuItem.Enabled = DiskDataExistQ
            .ExcMaternityToolStripMenuItem.Enabled = DiskDataExistQ
            .ExcPaternalSibToolStripMenuItem.Enabled = DiskDataExistQ
            .ExcMaternalSibToolStripMenuItem.Enabled = DiskDataExistQ

            ' Visibility is only updated when data exists; otherwise each item keeps whatever
            ' Visible state it had before.
            If DiskDataExistQ Then
                .MaleGenotypeToolStripMenuItem.Visible = (NumCandidate(0) > 0)
                .FemaleGenotypeToolStripMenuItem.Visible = (NumCandidate(1) > 0)
                .AlleleFrequencyToolStripMenuItem.Visible = AlleleFreKnownQ Or IO.File.Exists(ProjectPath & "\AlleleFrequency.txt")
                .KnownPaternalSibToolStripMenuItem.Visible = (NumKnownSibship(0) > 0)
                .KnownMaternalSibToolStripMenuItem.Visible = (NumKnownSibship(1) > 0)
                .ExcPaternityToolStripMenuItem.Visible = (NumExcParentage(0) > 0)
                .ExcMaternityToolStripMenuItem.Visible = (NumExcParentage(1) > 0)
                .ExcPaternalSibToolStripMenuItem.Visible = (NumExcSibship(0) > 0)
                .ExcMaternalSibToolStripMenuItem.Visible = (NumExcSibship(1) > 0)
            End If

            ' Every result item is first reset to disabled, then selectively re-enabled below from
            ' the result files present. This order means a result file that has disappeared leaves
            ' its menu item switched off.
            .FullSibshipToolStripMenuItem.Enabled = False
            .SubStructureMenuItem.Enabled = False
            .HalfSibshipToolStripMenuItem.Enabled = False
            .SelfingToolStripMenuItem.Enabled = False
            .InbreedingToolStripMenuItem.Enabled = False
            .PaternityToolStripMenuItem.Enabled = False
            .PaternityPlotToolStripMenuItem.Enabled = False
            .MaternityToolStripMenuItem.Enabled = False
            .ParentPairToolStripMenuItem.Enabled = False
            .MistypingToolStripMenuItem.Enabled = False
            .MaternityPlotToolStripMenuItem.Enabled = False
            .BestConfigToolStripMenuItem.Enabled = False
            .SibshipPlotToolStripMenuItem.Enabled = False
            .BestClusterToolStripMenuItem.Enabled = False
            .BestFSFamilyToolStripMenuItem.Enabled = False
            .BestCloneToolStripMenuItem.Enabled = False
            .OffGTypeEstToolStripMenuItem.Enabled = False
            .DadGtypeEstToolStripMenuItem.Enabled = False
            .MumGtypeEstToolStripMenuItem.Enabled = False
            .DistributionToolStripMenuItem.Enabled = False
            .FrequencyToolStripMenuItem.Enabled = False
            .ArchiveToolStripMenuItem.Enabled = False
            .IntermediateResultToolStripMenuItem.Enabled = False
            .MidResultPlot.Enabled = False
            .PairwiseFullsibToolStripMenuItem.Enabled = False
            .PairwiseHalfsibToolStripMenuItem.Enabled = False
            .PairwisePaternityToolStripMenuItem.Enabled = False
            .PairwiseMaternityToolStripMenuItem.Enabled = False
            .NeFromSibshipAssignmentToolStripMenuItem.Enabled = False
            ' Full data is viewable if either colony2.dat or colony2_1.dat exists in the project
            ' folder.
            .AllDataToolStripMenuItem.Enabled = IO.File.Exists(ProjectPath & "\colony2.dat") Or IO.File.Exists(ProjectPath & "\colony2_1.dat")
            .SimulationInputDataToolStripMenuItem.Enabled = IO.File.Exists(ProjectPath & "\Input3.par")

            ' Result files are named after the project: with ProjectPath P and ProjectName N,
            ' results are sought as P\N.Ext or P\N_1.Ext.
            Dim ProjectDataBase As String = ProjectPath & "\" & ProjectName
            If ProjectPath <> "" Then
                ' A FullSibDyad result file, plain or _1, gates the whole block of result menus
                ' below.
                If IO.File.Exists(ProjectDataBase & ".FullSibDyad") Or IO.File.Exists(ProjectDataBase & "_1.FullSibDyad") Then
                    .FullSibshipToolStripMenuItem.Enabled = True
                    .PairwiseFullsibToolStripMenuItem.Enabled = True
                    .SubStructureMenuItem.Enabled = IO.File.Exists(ProjectDataBase & ".FullSibDyad") Or IO.File.Exists(ProjectDataBase & "_1.FullSibDyad")
                    If NumCandidate(0) > 0 Then
                        .PaternityToolStripMenuItem.Enabled = True
                        .PairwisePaternityToolStripMenuItem.Enabled = True
                        ' The plot is allowed when nothing is running; during a run it is allowed
                        ' only once the _1.BestConfig file has been written. The same rule gates
                        ' the other plots and views below, each with its own _1 file.
                        If (Not (Form1.MyProcessRunning) Or IO.File.Exists(ProjectDataBase & "_1.BestConfig")) Then .PaternityPlotToolStripMenuItem.Enabled = True
                    End If

                    If NumCandidate(1) > 0 Then
                        .MaternityToolStripMenuItem.Enabled = True
                        .PairwiseMaternityToolStripMenuItem.Enabled = True
                        If (Not (Form1.MyProcessRunning) Or IO.File.Exists(ProjectDataBase & "_1.BestConfig")) Then .MaternityPlotToolStripMenuItem.Enabled = True
                    End If

                    ' Parent pairs require candidates of both sexes.
                    .ParentPairToolStripMenuItem.Enabled = (NumCandidate(0) > 0 AndAlso NumCandidate(1) > 0)

                    If (Not (Form1.MyProcessRunning) Or IO.File.Exists(ProjectDataBase & "_1.ErrorRate")) Then .MistypingToolStripMenuItem.Enabled = True

                    ' Half-sib views open if either sex is non-monogamous (flag 0).
                    If Monogamy(0) = 0 Or Monogamy(1) = 0 Then
                        .HalfSibshipToolStripMenuItem.Enabled = True
                        .PairwiseHalfsibToolStripMenuItem.Enabled = True
                    End If

                    ' Inbreeding needs AllowInbreeding = 1. Selfing additionally needs NumSex = 1.
                    If AllowInbreeding = 1 Then
                        .InbreedingToolStripMenuItem.Enabled = True
                        If NumSex = 1 Then
                            .SelfingToolStripMenuItem.Enabled = True
                        End If
                    End If


                    .BestConfigToolStripMenuItem.Enabled = True
                    If (Not (Form1.MyProcessRunning) Or IO.File.Exists(ProjectDataBase & "_1.BestConfig")) Then
                        .SibshipPlotToolStripMenuItem.Enabled = True
                    End If

                    .BestClusterToolStripMenuItem.Enabled = True

                    .BestFSFamilyToolStripMenuItem.Enabled = True

                    ' Clone results have their own file, so this item is checked separately
                    ' instead of simply being set True like its neighbours.
                    .BestCloneToolStripMenuItem.Enabled = IO.File.Exists(ProjectDataBase & ".BestClone") Or IO.File.Exists(ProjectDataBase & "_1.BestClone")

                    .OffGTypeEstToolStripMenuItem.Enabled = True

                    .DadGtypeEstToolStripMenuItem.Enabled = True

                    .MumGtypeEstToolStripMenuItem.Enabled = True

                    .DistributionToolStripMenuItem.Enabled = True
                    .IntermediateResultToolStripMenuItem.Enabled = True
                    .MidResultPlot.Enabled = True

                    ' Estimated frequencies are offered only when allele frequencies were not
                    ' supplied as known.
                    If Not (AlleleFreKnownQ) Then
                        If (Not (Form1.MyProcessRunning) Or IO.File.Exists(ProjectDataBase & "_1.AlleleFreq")) Then .FrequencyToolStripMenuItem.Enabled = True
                    End If
                    .ArchiveToolStripMenuItem.Enabled = True
                    .NeFromSibshipAssignmentToolStripMenuItem.Enabled = True

                End If
            End If

            ' These simulation and true-genotype items do not depend on the FullSibDyad file.
            ' AndAlso skips the file check entirely when no project path is set.
            .SimulationAccuracyToolStripMenuItem.Enabled = (ProjectPath <> "" AndAlso IO.File.Exists(ProjectDataBase & "_1.Accuracy"))
            .TrueDadGtypeToolStripMenuItem.Enabled = (ProjectPath <> "" AndAlso IO.File.Exists(ProjectPath & "\TrueDadGenotype_1.txt"))
            .TrueMumGtypeToolStripMenuItem.Enabled = (ProjectPath <> "" AndAlso IO.File.Exists(ProjectPath & "\TrueMumGenotype_1.txt"))
            .TrueMaleGtypeToolStripMenuItem.Enabled = (ProjectPath <> "" AndAlso IO.File.Exists(ProjectPath & "\TrueMaleGenotype_1.txt"))
            .TrueFemaleGtypeToolStripMenuItem.Enabled = (ProjectPath <> "" AndAlso IO.File.Exists(ProjectPath & "\TrueFemaleGenotype_1.txt"))
            .TrueOffGtypeToolStripMenuItem.Enabled = (ProjectPath <> "" AndAlso IO.File.Exists(ProjectPath & "\TrueOffspringGenotype_1.txt"))

        End With
    End Sub

    ''' <summary>
    ''' Returns through SPT whichever of space or comma appears first in MyString, defaulting to
    ''' space when neither occurs. Example: in "ID,L1 a" the comma is at 2 and the space at 5,
    ''' giving ","; in "ID L1,a" the space comes first, giving " ".
    ''' </summary>
    Public Sub FindSPT(ByVal MyString As String, ByRef SPT As String)
        Dim firstspace As Integer = MyString.IndexOf(" ")
        Dim firstcomma As Integer = MyString.IndexOf(",")
        If firstspace < 0 And firstcomma < 0 Then
            SPT = " "
        ElseIf firstspace < 0 Then
            SPT = ","
        ElseIf firstcomma < 0 Then
            SPT = " "
        Else
            If firstspace < firstcomma Then
                SPT = " "
            Else
                SPT = ","
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reads the file named by ListViewFileName, which must be set before the call. When JustRowCol
    ''' is False and the ListView has no columns, the first parsed line becomes the column headers
    ''' and is not counted in intRows. When JustRowCol is True, rows and columns are only counted
    ''' and the ListView is left untouched. intColumns ends as the widest row's token count.
    ''' </summary>
    Public Sub LoadListViewFile(ByRef MyListView As ListView, ByRef intColumns As Integer, ByRef intRows As Integer, ByVal JustRowCol As Boolean, ByVal MK As Integer) ' MK = 1 is dataset
        Dim MyString As String
        Dim AddColumnQ As Boolean
        AddColumnQ = Not JustRowCol And (MyListView.Columns.Count < 1)
        Dim MaxLoci As Integer = NumShowLoci * 2
        Dim ShowProgressQ As Boolean = False, ErrorMessage As String = "", State As String = ""
        Dim IsGenotypeQ As Boolean = False, NextLine As String
        ' Offspring, male and female genotype views are read differently: their first line is
        ' discarded, and the separator is detected from the content instead of being fixed as a
        ' space.
        If (MyListView Is Form3.OffGTypeListView) Or (MyListView Is Form3.MaleGTypeListView Or MyListView Is Form3.FemaleGTypeListView) Then IsGenotypeQ = True


        ' Only these views drive Form3's progress bar and status strip.
        If ((MK = 1) Or IsGenotypeQ Or (MyListView Is Form3.AlleleFrequencyListView) Or (MyListView Is Form3.PaternityListView) Or (MyListView Is Form3.MaternityListView) Or (MyListView Is Form3.ExcPaternityListView) Or (MyListView Is Form3.ExcMaternityListView) Or (MyListView Is Form3.ExcPaternalSibshipListView) Or (MyListView Is Form3.ExcMaternalSibshipListView)) Then ShowProgressQ = True


        Dim RowsSinceRefresh As Integer = 0, RowsPerRefresh As Integer
        RowsPerRefresh = 0
        ' The bar is refreshed about every hundredth of its Maximum, with a minimum of one row.
        ' Example: Maximum 2500 gives a refresh every 25 rows, while Maximum 50 gives 0 and is
        ' raised to 1.
        If ShowProgressQ Then RowsPerRefresh = Math.Max(1, Form3.ToolStripProgressBar4.Maximum \ 100)

        Try
            Cursor.Current = Cursors.WaitCursor
            Dim fs As System.IO.FileStream
            fs = New System.IO.FileStream(ListViewFileName, IO.FileMode.Open, IO.FileAccess.Read)
            Dim sr As System.IO.StreamReader
            sr = New System.IO.StreamReader(fs)
            If IsGenotypeQ Then
                NextLine = sr.ReadLine ' eliminate the first head line
            End If

            intRows = 0
            intColumns = 0
            Try
                MyListView.BeginUpdate()
                Dim myItems As ListViewItem
                Dim ColonyFileSepChar() As String = {"\", "/", vbTab, ","} ' These are not allowed
                Dim SPT As String = ""
                ' For genotype views SPT stays empty until FindSPT sets it from the first line
                ' read; that choice is then kept for the rest of the file.
                If Not IsGenotypeQ Then SPT = " "
                Dim SPT2 As String = SPT & SPT
                Dim scount As Integer

                Do Until sr.Peek() = -1
                    If Not IsGenotypeQ Then 'read in string to MyString
                        ' "&" is a sentinel so the inner loop runs at least once. A line ending in
                        ' "&" is joined to the next non-blank line with SPT: "a b&" followed by
                        ' "c" becomes "a b c". Blank lines are skipped by the inner Continue Do.
                        MyString = "&"
                        Do Until sr.Peek() = -1 OrElse (MyString.Substring(MyString.Length - 1, 1) <> "&")
                            NextLine = sr.ReadLine.Trim
                            If NextLine.Length < 1 Then Continue Do
                            If MyString = "&" Then
                                MyString = NextLine
                            Else
                                MyString = MyString.Substring(0, MyString.Length - 1) + SPT + NextLine
                            End If
                        Loop
                        If MyString.Length < 1 Or (MyString = "&") Then Continue Do
                        ' Backslash, slash, tab and comma are turned into spaces, then doubled
                        ' spaces are collapsed and the line trimmed. For example, "a,,b" becomes
                        ' "a  b" and then "a b".
                        For scount = 0 To 3
                            If MyString.Contains(ColonyFileSepChar(scount)) Then MyString = MyString.Replace(ColonyFileSepChar(scount), SPT)
                        Next
                        Do While MyString.Contains(SPT2) : MyString = MyString.Replace(SPT2, SPT) : Loop
                        MyString = MyString.Trim
                        If MyString.Length < 1 Then Continue Do
                    Else 'header line
                        ' Genotype lines are only trimmed: there is no separator normalization,
                        ' continuation handling or blank-line skipping.
                        MyString = sr.ReadLine.Trim
                        If SPT = "" Then FindSPT(MyString, SPT)
                    End If

                    ' make subitems from MyString
                    Dim SList(MaxLoci) As String, subitem As Integer = -1, startpos As Integer = 0, indexpos As Integer, i As Integer

                    ' Splits MyString on SPT into SList, leaving subitem as the last filled index.
                    ' "a b c" gives "a", "b", "c" and subitem = 2. Beyond MaxLoci + 1 tokens the
                    ' loop stops, and the rest of the line is dropped.
                    For i = 0 To MaxLoci
                        indexpos = MyString.IndexOf(SPT, startpos)
                        subitem += 1
                        If indexpos > -1 Then
                            SList(subitem) = MyString.Substring(startpos, indexpos - startpos)
                        Else
                            SList(subitem) = MyString.Substring(startpos, MyString.Length - startpos)
                            Exit For
                        End If
                        startpos = indexpos + 1
                    Next

                    ' This warning comes only in a dataset count pass when a line hit the token
                    ' cap and more separators remain. Since that pass exits as soon as a row
                    ' reaches the cap, the message appears at most once per call.
                    If ((MK = 1) And JustRowCol And (subitem = MaxLoci)) Then
                        If (MyString.IndexOf(SPT, startpos) > 0) Then
                            MsgBox("Too many loci!" + vbCrLf + "Only " + (MaxLoci / (2 - MK)).ToString + " loci will be shown.", MsgBoxStyle.Information, "Information")
                            Cursor.Current = Cursors.WaitCursor
                        End If
                    End If

                    If AddColumnQ Then
                        For scount = 0 To subitem
                            ' Each header token becomes a column of ListViewColumnWidth pixels.
                            MyListView.Columns.Add(SList(scount), ListViewColumnWidth)
                        Next
                        AddColumnQ = False
                    Else
                        intRows += 1
                        If intColumns < subitem + 1 Then intColumns = subitem + 1

                        If Not JustRowCol Then
                            myItems = MyListView.Items.Add(SList(0))
                            For scount = 1 To subitem
                                myItems.SubItems.Add(SList(scount))
                            Next
                            If ShowProgressQ Then
                                RowsSinceRefresh += 1
                                ' Every RowsPerRefresh rows the bar is advanced, clamped to its
                                ' Maximum. DoEvents lets the window repaint during long loads, and
                                ' the wait cursor is then set again.
                                If RowsSinceRefresh = RowsPerRefresh Then
                                    Form3.ToolStripProgressBar4.Value = Math.Min(intRows, Form3.ToolStripProgressBar4.Maximum)
                                    Application.DoEvents()
                                    Cursor.Current = Cursors.WaitCursor
                                    RowsSinceRefresh = 0
                                End If
                            End If
                        Else
                            ' In count-only mode, reading stops once any row reaches the cap.
                            ' intRows then holds only the rows read up to that point.
                            If intColumns >= MaxLoci + 1 Then
                                Exit Do
                            End If
                        End If
                    End If
                Loop

                sr.Close()

                If ShowProgressQ Then
                    Form3.ToolStripProgressBar4.Value = Form3.ToolStripProgressBar4.Maximum
                    Application.DoEvents()
                    Cursor.Current = Cursors.WaitCursor
                End If

                ' A file with no data rows, including one holding only a header line, is reported
                ' as "Empty file!" and is not colored.
                If intRows = 0 Then
                    ErrorMessage = "Empty file!"
                    MyListView.EndUpdate()
                    GoTo ShowStatus
                End If

                If Not JustRowCol Then PaintAlternatingBackColor(MyListView, Color.Beige, Color.Snow)
                MyListView.EndUpdate()
            Catch ex As Exception
                ' Zeroing intRows here tells the caller the load failed. The reader is closed and
                ' EndUpdate called so the ListView is not left in update mode.
                intRows = 0
                ErrorMessage = ex.Message
                sr.Close()
                MyListView.EndUpdate()
                GoTo ShowStatus
            End Try
            Cursor.Current = Cursors.Default
        Catch ex As Exception
            ' This handler catches failures before parsing starts, such as the file failing to
            ' open.
            intRows = 0
            ErrorMessage = ex.Message
        End Try
' ErrorMessage is empty on success. It is only passed on to Form3 for views that showed progress.
ShowStatus:
        Cursor.Current = Cursors.Default
        If ShowProgressQ Then Form3.nullStatusStrip(ErrorMessage)
    End Sub

    ''' <summary>
    ''' Produces comma-separated text through the ByRef TextFile, one CRLF-terminated line per item.
    ''' Each line holds the item's subitem texts in order, for example "a,b,c". TextFile is cleared
    ''' first, so the output never includes earlier content.
    ''' </summary>
    Public Sub FromListViewToTextFile(ByVal MyListView As ListView, ByRef TextFile As String)
        TextFile = ""
        With MyListView
            For i As Integer = 0 To .Items.Count - 1
                For j As Integer = 0 To .Items(i).SubItems.Count - 2
                    TextFile = TextFile & .Items(i).SubItems(j).Text & ","
                Next
                TextFile = TextFile & .Items(i).SubItems(.Items(i).SubItems.Count - 1).Text & vbCrLf
            Next
        End With
    End Sub

    Public Sub PaintAlternatingBackColor(ByVal lv As ListView, ByVal color1 As Color, ByVal color2 As Color)
        ' Begin the update process which will improve performance and reduce flicker.
        lv.BeginUpdate()
        ' Create the alternating color pattern.
        Dim lvi As ListViewItem
        ' Rows with even indices get color1 and odd ones color2; from LoadListViewFile that gives
        ' Beige for rows 0, 2, 4 and so on, and Snow for the rest. Because it uses Index, the
        ' pattern follows the current item order.
        For Each lvi In lv.Items
            ' Check to see if the lvi.Index falls on an even
            ' index value using the MOD operator.
            If lvi.Index Mod 2 = 0 Then
                ' If the value does equal 0 then this is an even
                ' item so color it as color1.
                lvi.BackColor = color1
            Else
                ' If the value is not 0 then this is an odd item and should
                ' be changed to the second color indicated.
                lvi.BackColor = color2
            End If
        Next
        ' Finally, end the update process.
        lv.EndUpdate()
    End Sub


    ' set of Common use sub/functions

    ' This sub is used for display error message
    Public Sub MyErrorMsgBox(ByVal ErrorMessage As String)
        MsgBox(ErrorMessage, MsgBoxStyle.Exclamation, "Error Message")
    End Sub

    ''' <summary>
    ''' Appends one line per ListView item to SaveFileName. Each subitem's text is trimmed and
    ''' followed by a space, so " a" and "b " become "a b ". ErrorMSG is empty on success.
    ''' </summary>
    Public Sub AppendInput(ByVal SaveFileName As String, ByVal MyListView As ListView, ByRef ErrorMSG As String)
        ErrorMSG = "" ' always clear it before wright file
        ' AppendText creates the file if it is missing. An exception while opening is not caught
        ' here and goes to the caller.
        Dim file_stream As System.IO.StreamWriter = System.IO.File.AppendText(SaveFileName)
        Dim NewItem As String
        With MyListView
            For i As Integer = 0 To .Items.Count - 1
                NewItem = ""
                For j As Integer = 0 To .Items(i).SubItems.Count - 1
                    NewItem = NewItem & Trim(.Items(i).SubItems(j).Text) & " "
                Next
                Try
                    file_stream.WriteLine(NewItem)
                Catch ex As Exception
                    ErrorMSG = "Error saving " + SaveFileName + "!" + vbCrLf + ex.ToString
                    MyErrorMsgBox(ErrorMSG)
                    ' After the first failed write, the error is shown and no further rows are
                    ' attempted. The stream is still flushed and closed below.
                    Exit For
                End Try
            Next
        End With
        file_stream.Flush()
        file_stream.Close()
    End Sub

    Public Function FileInUse(ByVal sFile As String) As Integer
        ' Returns integer value depending on the file status
        ' 0 - file doesn't exists
        ' 1 - file is in use
        ' 2 - file is not in use
        Dim hFile As Short
        If (System.IO.File.Exists(sFile)) Then
            Try
                ' FreeFile supplies an unused VB file number. Opening with LockReadWrite fails if
                ' another handle already holds the file, which lands in the Catch. Any other open
                ' failure is also reported as 1.
                hFile = FreeFile()
                ' Try to open the file and lock it
                FileOpen(hFile, sFile, OpenMode.Binary, OpenAccess.ReadWrite, OpenShare.LockReadWrite)
                ' If it fails with error, then it's in use by other process
                ' Close the file and return success
                FileClose(hFile)
                FileInUse = 2   ' not in use
            Catch
                FileInUse = 1   ' in use
            End Try
        Else
            FileInUse = 0   ' file is not exists
        End If
    End Function

    ''' <summary>
    ''' Returns an ASCII copy of the string. Characters outside ASCII are replaced by
    ''' Encoding.ASCII's default fallback "?", so "é" becomes "?".
    ''' </summary>
    Public Function UniToAsciiString(ByVal UniString As String) As String
        ' Conversion of unicode to ASCII charset
        ' Create two different encodings.
        Dim asciiEncoding As Encoding
        Dim unicodeEncoding As Encoding
        asciiEncoding = Encoding.ASCII
        unicodeEncoding = Encoding.Unicode
        ' Convert the string into a byte array.
        Dim unicodeBytes As Byte()
        unicodeBytes = unicodeEncoding.GetBytes(UniString)
        ' Perform the conversion from one encoding to the other.
        Dim asciiBytes As Byte()
        asciiBytes = Encoding.Convert(unicodeEncoding, asciiEncoding, unicodeBytes)
        ' Convert the new byte[] into a char[] and then into a string.
        Dim asciiChars(asciiEncoding.GetCharCount(asciiBytes, 0, asciiBytes.Length) - 1) As Char
        asciiEncoding.GetChars(asciiBytes, 0, _
        asciiBytes.Length, asciiChars, 0)
        Dim asciiString As New String(asciiChars)
        Return asciiString
    End Function
End Module
