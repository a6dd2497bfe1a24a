' Loads the project's text result files into grid and text views. Each menu handler locates its
' file through CheckFileExist and stops when ListViewFileName comes back empty. Otherwise it sets
' Form5ListviewIndex and passes a window title and the leading column types to LoadDataToListView.
' That method turns the file's first logical line into column names, then calls ResultsInListView,
' which builds Form5's DataTable from the rest of the file and binds it to the grid.
' ResultsInListView reads the file through the shared ListViewFileName field and decides column
' sorting from Form5ListviewIndex, so both must be set before the load starts. A separate routine
' rewrites the first two non-empty lines of Colony2.dat with the current project path.
#Region "Imports"
Imports System.IO
Imports System.Resources
Imports System.ComponentModel
Imports System.Data.OleDb
Imports ChartDirector
#End Region

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Show Results"
    ''' <summary>
    ''' Shows a True…Genotype text file. The title built here is also what LoadDataToListView
    ''' compares with Form5's caption to decide whether the view is already open.
    ''' </summary>
    Private Sub LoadTrueGenotype(ByVal IType As String, ByVal JType As Integer)
        Dim FormTitle, FileName As String
        FormTitle = "True " & IType & " Genotype Data"
        ' A JType above 2 only lengthens the title; the data is read the same way.
        If JType > 2 Then FormTitle = FormTitle & " (difference from the observed is highlighted)"
        FileName = "\True" & IType & "Genotype"
        CheckFileExist(FileName, ".txt")
        ' An empty ListViewFileName after CheckFileExist means there is nothing to show, so the
        ' handler stops before touching Form5.
        If ListViewFileName.Length = 0 Then Exit Sub
        Form5ListviewIndex = 13
        ' A single type entry covers only the first column; every later column defaults to String
        ' in LoadDataToListView.
        Dim head() As String = {"String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub AlleleFrequencyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlleleFrequencyToolStripMenuItem.Click
        Dim FormTitle As String
        CheckFileExist("AlleleFrequency", ".txt")
        If ListViewFileName.Length = 0 Then Exit Sub
        FormTitle = "Allele Frequency Data"
        Form5ListviewIndex = 14
        Dim head() As String = {"String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub MarkerTypeErrorRateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkerTypeErrorRateToolStripMenuItem.Click
        Dim FormTitle As String
        CheckFileExist("MarkerTypeErrorRate", ".txt")
        If ListViewFileName.Length = 0 Then Exit Sub
        FormTitle = "Marker Type and Error Rate Data"
        Form5ListviewIndex = 15
        Dim head() As String = {"String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub KnownPaternalSibToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KnownPaternalSibToolStripMenuItem.Click
        Dim FormTitle As String
        CheckFileExist("KnownPaternity", ".txt")
        If ListViewFileName.Length = 0 Then Exit Sub
        FormTitle = "Known Paternal Sibship/Paternity Data"
        Form5ListviewIndex = 16
        Dim head() As String = {"String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub KnownMaternalSibToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KnownMaternalSibToolStripMenuItem.Click
        Dim FormTitle As String
        CheckFileExist("KnownMaternity", ".txt")
        If ListViewFileName.Length = 0 Then Exit Sub
        FormTitle = "Known Maternal Sibship/Maternity Data"
        Form5ListviewIndex = 17
        Dim head() As String = {"String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub ExcPaternityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcPaternityToolStripMenuItem.Click
        Dim FormTitle As String
        CheckFileExist("ExcludedPaternity", ".txt")
        If ListViewFileName.Length = 0 Then Exit Sub
        FormTitle = "Known Excluded Father Data"
        ' Overwrites the name left by CheckFileExist with the fixed path under ProjectPath, so
        ' this path is the one loaded.
        ListViewFileName = ProjectPath & "\ExcludedPaternity.txt"
        Form5ListviewIndex = 18
        Dim head() As String = {"String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub ExcMaternityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcMaternityToolStripMenuItem.Click
        Dim FormTitle As String
        CheckFileExist("ExcludedMaternity", ".txt")
        If ListViewFileName.Length = 0 Then Exit Sub
        FormTitle = "Known Excluded Mother Data"
        ListViewFileName = ProjectPath & "\ExcludedMaternity.txt"
        Form5ListviewIndex = 19
        Dim head() As String = {"String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub ExcPaternalSibToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcPaternalSibToolStripMenuItem.Click
        Dim FormTitle As String
        FormTitle = "Known Excluded Paternal Sibship Data"
        ' No existence check is made here; a missing file only shows up as the load error reported
        ' by LoadDataToListView.
        ListViewFileName = ProjectPath & "\ExcludedPaternalSibs.txt"
        Form5ListviewIndex = 18
        Dim head() As String = {"String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub ExcmaternalSibToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcMaternalSibToolStripMenuItem.Click
        Dim FormTitle As String
        FormTitle = "Known Excluded Maternal Sibship Data"
        ListViewFileName = ProjectPath & "\ExcludedMaternalSibs.txt"
        Form5ListviewIndex = 18
        Dim head() As String = {"String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    ''' <summary>
    ''' Parses the file's header into column names and types, then hands them to ResultsInListView.
    ''' Any failure while reading the header is shown once through nullStatusStrip as a load error.
    ''' </summary>
    Private Sub LoadDataToListView(ByVal ListViewFileName As String, ByVal HeadString As String, ByRef head() As String)
        Dim ErrorMsg As String = ""
        SetHeadString(HeadString, ListViewFileName)
        ' When Form5 already carries this title, it is only brought to the front. The file is not
        ' reread, so changes on disk are not shown until another view replaces it.
        If Form5.Text = HeadString Then
            Form5.Activate()
            nullStatusStrip(ErrorMsg)
            Exit Sub
        End If
        Dim NumRows, i As Integer
        NumRows = 0
        ' Only titles containing these genotype phrases get a known row count. For every other
        ' file NumRows stays 0, and no progress bar is shown during the header parse or the row
        ' load.
        If HeadString.Contains("Offspring Genotype Data (File=") Then
            NumRows = NumOffspring
        ElseIf HeadString.Contains("Male Genotype Data (File=") Then
            NumRows = NumCandidate(0)
        ElseIf HeadString.Contains("Female Genotype Data (File=") Then
            NumRows = NumCandidate(1)
        End If
        If NumRows > 0 Then
            Cursor.Current = Cursors.WaitCursor
            Application.DoEvents()
            With Form5
                .DataGridView1.Columns.Clear()
                .Visible = True
                .MdiParent = Me
                If .WindowState = FormWindowState.Minimized Then
                    .WindowState = FormWindowState.Normal
                End If
                .Show()
            End With
            SetStatusStrip("Setting columns for " & HeadString, 20)
        End If
        Dim sr As StreamReader = Nothing
        Try
            Cursor.Current = Cursors.WaitCursor
            Application.DoEvents()
            Dim FileLine As String
            Dim LineFeed As Integer
            Dim fs As New FileStream(ListViewFileName, FileMode.Open, FileAccess.Read)
            sr = New StreamReader(fs)
            FileLine = ""
            ' Reads up to 10000 physical lines to build one logical header line. Blank lines are
            ' skipped, and a line ending in & is joined to the next with a space. At end of file
            ' ReadLine gives Nothing, which VB's Trim turns into "", so the remaining passes act
            ' like blank lines.
            For LineFeed = 0 To 9999
                Dim temp As String = sr.ReadLine()
                If Trim(temp) = "" Then 'skip empty lines
                ElseIf temp.Substring(temp.Length - 1, 1) = "&" Then
                    FileLine = FileLine & " " & temp.Substring(0, temp.Length - 1) ' combine the lines if it is transfered to next line with &
                Else
                    If FileLine = "" Then
                        FileLine = Trim(temp)
                    Else
                        FileLine = FileLine & " " & Trim(temp)
                    End If
                    Exit For
                End If
            Next
            ' The bar was set to a maximum of 20 by SetStatusStrip above, so 10 and 20 mark
            ' halfway and done for the header read.
            If NumRows > 0 Then SetPrgValue(10)
            ' Example: the lines "ID Locus1 &" and "Locus2" join to " ID Locus1  Locus2".
            ' Collapsing double blanks gives "ID Locus1 Locus2", and the comma step gives
            ' "ID,Locus1,Locus2": three column names.
            Do While InStr(FileLine, "  ") <> 0 ' replace multiply blanks with one blanck
                FileLine = Replace(Trim(FileLine), "  ", " ")
            Loop
            ' After collapsing, a header that used blanks becomes comma-separated. A header that
            ' already used commas is left as it is.
            If FileLine.Contains(" ") Then FileLine = Replace(Trim(FileLine), " ", ",")
            Dim Variables() As String = Split(Trim(FileLine), ",")
            If NumRows > 0 Then SetPrgValue(20)
            ' Sized for every split piece; j counts only non-empty ones, so "A,,B" keeps two
            ' names.
            Dim MyVariables(Variables.Length - 1), MyType(Variables.Length - 1) As String
            Dim j As Integer = -1
            If NumRows > 0 Then
                SetPrgValue(0)
                SetStatusStrip("Setting columns for " & HeadString, Variables.Length - 1)
            End If
            For i = 0 To Variables.Length - 1
                If Variables(i).Length > 0 Then
                    If NumRows > 0 Then SetPrgValue(i)
                    j = j + 1
                    MyVariables(j) = Variables(i)
                    ' head gives the types of the leading columns in order; any column past the
                    ' end of head is String.
                    If j < head.Length Then
                        MyType(j) = head(j)
                    Else
                        MyType(j) = "String"
                    End If
                End If
            Next
            nullStatusStrip("")
            ' Trims both arrays to the j+1 names actually kept. When no name was found, j is -1
            ' and both become empty.
            If j <> MyVariables.Length - 1 Then
                ReDim Preserve MyVariables(j)
                ReDim Preserve MyType(j)
            End If
            sr.Close()
            Cursor.Current = Cursors.Default
            ' ResultsInListView reads the file named by the ListViewFileName field, not this
            ' parameter. Callers pass that same field, so both reads see one file.
            ResultsInListView(HeadString, MyVariables, MyType, NumRows)
        Catch ex As Exception
            ErrorMsg = "Error in loading file " & ListViewFileName
            If sr IsNot Nothing Then sr.Close()
        End Try
        nullStatusStrip(ErrorMsg)
    End Sub

    ''' <summary>
    ''' Starts a progress phase on Form5's status strip. The value is reset to 0 before the new
    ''' maximum is set, so each phase starts with an empty bar; DoEvents lets the strip repaint
    ''' during the long loops that follow.
    ''' </summary>
    Sub SetStatusStrip(ByVal MSG As String, ByVal Max As Integer)
        With Form5
            .ToolStripStatusLabel1.Text = MSG
            .ToolStripProgressBar1.Value = 0
            .ToolStripProgressBar1.Maximum = Max
            .StatusStrip1.Visible = True
        End With
        Cursor.Current = Cursors.WaitCursor
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Ends a progress phase. A non-empty message is shown to the user first, and "" means the work
    ''' succeeded; either way the strip is hidden and the cursor restored.
    ''' </summary>
    Sub nullStatusStrip(ByVal ErrorMSG As String)
        If ErrorMSG.Length > 0 Then
            MyErrorMsgBox(ErrorMSG)
        End If
        With Form5
            .ToolStripStatusLabel1.Text = ""
            .ToolStripProgressBar1.Value = 0
            .StatusStrip1.Visible = False
        End With
        Cursor.Current = Cursors.Default
        Application.DoEvents()
    End Sub

    Sub SetPrgValue(ByVal MyValue As Integer)
        With Form5.ToolStripProgressBar1
            ' Callers may pass counts past the maximum, for example more data rows than the
            ' expected row count. The value is clamped: with a maximum of 51, a value of 60 shows
            ' as 51.
            .Value = Math.Min(MyValue, .Maximum)
        End With
        Cursor.Current = Cursors.WaitCursor
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Makes sure the first non-empty line of Colony2.dat names ProjectPath\ProjectName. If it
    ''' doesn't, the file is rewritten through TEMP.Txt.
    ''' </summary>
    Private Sub CheckOutputFilePath()
        Dim InputFile As String = ProjectPath & "\Colony2.dat"
        Dim fs As New FileStream(InputFile, FileMode.Open, FileAccess.Read)
        Dim sr As New StreamReader(fs)
        Dim FileLine As String = ""
        ' Takes the first non-empty line of Colony2.dat, the one compared with the project path
        ' below. A file without one ends in the read error.
        Do While FileLine.Length = 0
            Try
                FileLine = sr.ReadLine.Trim
            Catch ex As Exception
                MyErrorMsgBox("Error in reading Colony2.dat file!")
                sr.Close()
                Exit Sub
            End Try
        Loop
        ' A path wrapped in single or double quotes has its first and last characters removed
        ' before the comparison.
        If FileLine.Substring(0, 1) = "'" Or FileLine.Substring(0, 1) = """" Then
            FileLine = FileLine.Substring(1, FileLine.Length - 2)
        End If
        ' The comparison ignores case, so a path differing only in letter case leaves the file
        ' untouched.
        If FileLine.ToLower = (ProjectPath & "\" & ProjectName).ToLower Then
            sr.Close()
            Exit Sub
        End If

        Dim FN As String = ProjectPath & "\TEMP.Txt"
        Dim sw As New StreamWriter(FN)
        ' Writes two quoted copies of the project path and name. These take the place of the
        ' file's first two non-empty lines.
        For i As Integer = 1 To 2
            sw.WriteLine("'" & ProjectPath & "\" & ProjectName & "'")
        Next
        Dim LineFeed As Integer = 1
        ' Any non-Nothing value works here; it only lets the loop start. The loop ends when
        ' ReadLine returns Nothing at end of file.
        FileLine = InputFile
        Do While FileLine IsNot Nothing
            FileLine = sr.ReadLine()
            ' The first non-empty line was already consumed above, so LineFeed starts at 1. The
            ' second non-empty line raises it to 2 and is dropped, along with any blank lines
            ' before it. Everything after that is copied, blank lines included.
            If Trim(FileLine).Length > 0 Then LineFeed += 1
            If LineFeed > 2 Then
                sw.WriteLine(FileLine)
            End If
        Loop
        sr.Close()
        sw.Close()
        ' Copying with overwrite, then deleting the temporary file, replaces Colony2.dat in place.
        System.IO.File.Copy(FN, ProjectPath & "\Colony2.dat", True)
        System.IO.File.Delete(FN)
    End Sub

    Private Sub ShowRunningStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowRunningStatusToolStripMenuItem.Click
        ShowForm7()
    End Sub

    ''' <summary>
    ''' Restores Form7 from minimized before activating it, so the status window actually appears.
    ''' </summary>
    Private Sub ShowForm7()
        Form7.Show()
        If Form7.WindowState = FormWindowState.Minimized Then
            Form7.WindowState = FormWindowState.Normal
        End If
        Form7.Activate()
    End Sub

    ''' <summary>
    ''' Shows ProjectInformation.txt as read-only text in Form10. When Form10 already has this
    ''' title, it is only activated and the file is not reread.
    ''' </summary>
    Private Sub ParametersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ParametersToolStripMenuItem.Click
        ListViewFileName = ProjectPath & "\ProjectInformation.txt"
        If Not System.IO.File.Exists(ListViewFileName) Then
            MyErrorMsgBox(ListViewFileName & " does not exist!")
            Exit Sub
        End If
        Dim FormTitle As String
        FormTitle = "Project Information (Parameters)"
        With Form10
            .MdiParent = Me
            .WindowState = FormWindowState.Maximized
            If .Text = FormTitle Then
                .Activate()
            Else
                .Text = FormTitle
                .TextBox1.Text = System.IO.File.ReadAllText(ListViewFileName)
                .TextBox1.ReadOnly = True
                ' Selecting an empty range at position 0 leaves the text unhighlighted with the
                ' caret at the start.
                .TextBox1.Select(0, 0)
                .Label1.Visible = False
                .TextBox1.Visible = True
                .Show()
            End If
        End With
        Form5ListviewIndex = 20
    End Sub

    ''' <summary>
    ''' ProjectSelectedChanged runs as soon as the pointer enters the View Data menu, before any of
    ''' its items is chosen.
    ''' </summary>
    Private Sub ViewDataToolStripMenuItem_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewDataToolStripMenuItem.MouseEnter
        ProjectSelectedChanged()
    End Sub

    ''' <summary>
    ''' Builds Form5.workTable with one column per name and type, loads every data row after the
    ''' header, and binds it to the grid. ColumnName and ColumnType are ByRef: when the user picks a
    ''' subset, the caller's arrays are replaced with the narrower set.
    ''' </summary>
    Sub ResultsInListView(ByVal FormTitle As String, ByRef ColumnName() As String, ByRef ColumnType() As String, ByVal NRow As Integer)
        Dim columnindex(1) As Integer
        Dim MaxColumn As Integer = 200
        Dim isGenoData, ShowAllColumns As Boolean
        ' Any title containing "enotype" is treated as genotype data, where column 0 is the
        ' individual and each locus takes two columns.
        isGenoData = FormTitle.Contains("enotype")
        ShowAllColumns = True
        With Form5
            .DataGridView1.Columns.Clear()
            .workTable = New DataTable("MyTable")  ' As DataTable
            ' Above 200 columns, the user may load everything or choose a starting locus or
            ' column. Answering N keeps at most 200 loci or columns from that point.
            If ColumnName.Length > MaxColumn Then
                Dim str As Object = " "
                Dim Mtype As String = If(isGenoData, "genotypes", "data")
                Dim Mtype2 As String = If(isGenoData, "Genotypes", "Data")
                Dim caption, message As String, IncBoxValue As Object = Nothing
                Dim i, MaxLoci As Integer, str_loci As String
                Dim Locus() As Integer
                message = ""
                MaxLoci = If(isGenoData, NumLoci, ColumnName.Length)
                str_loci = If(isGenoData, "loci", "columns")
                message = Mtype2 & " at " & MaxLoci.ToString & " " & str_loci & " to display!" & vbCrLf & "The DataGridView may fail or is very slow to show!" & vbCrLf & vbCrLf & "Continue anyway (Y/N)?" & vbCrLf & _
                            "If yes, it will continue showing the data." & vbCrLf & "If no, it will show selected " & (MaxColumn / 2).ToString & " " & str_loci & "."
                caption = "Showing " & Mtype & " in a DataGridView"
                GraphAssignment.myInputBoxYesNo(str, message, caption, "N")
                If str Is "" Then Exit Sub
                If (str = "N" Or str = "n") Then
                    Dim LocusStr As String = If(isGenoData, "locus", "column")
                    message = "Enter the 1st " & LocusStr & " between 1 and " & MaxLoci.ToString
                    caption = "Input the 1st " & LocusStr & " to show in the Chart/Table"
                    GraphAssignment.myInputBoxInt(str, message, caption, "1", 1, MaxLoci)
                    If str Is "" Then Exit Sub
                    ReDim Locus(1)
                    Locus(0) = CInt(str)
                    ' The range ends 199 past the start, capped at MaxLoci. Example: start 3 with
                    ' 500 loci gives loci 3 to 202.
                    Locus(1) = Math.Min(Locus(0) + MaxColumn - 1, MaxLoci)
                    If Not isGenoData Then
                        columnindex(0) = Locus(0) - 1
                        columnindex(1) = Locus(1) - 1
                    Else
                        ' Converts loci to zero-based column positions, two per locus after the ID
                        ' column. Loci 3 to 202 give columns 5 to 404, and ColumnCount becomes 404
                        ' - 5 + 2 = 401, counting the ID.
                        columnindex(0) = 2 * (Locus(0) - 1) + 1
                        columnindex(1) = columnindex(0) + 2 * (Locus(1) - Locus(0)) + 1
                    End If
                    Dim ColumnCount As Integer = columnindex(1) - columnindex(0) + 2
                    ' Plain data has no ID column to keep: columns 3 to 202 give indexes 2 to 201,
                    ' and 200 columns.
                    If Not isGenoData Then ColumnCount -= 1
                    Dim ColNameBAK(ColumnCount - 1, 1) As String
                    Dim ibeg As Integer
                    ' For genotypes, the ID name and type go to slot 0, and the chosen columns
                    ' follow from slot 1.
                    If isGenoData Then
                        ibeg = 1
                        ColNameBAK(0, 0) = ColumnName(0) : ColNameBAK(0, 1) = ColumnType(0)
                    Else
                        ibeg = 0
                    End If
                    For i = columnindex(0) To columnindex(1)
                        ColNameBAK(i - columnindex(0) + ibeg, 0) = ColumnName(i)
                        ColNameBAK(i - columnindex(0) + ibeg, 1) = ColumnType(i)
                    Next
                    ReDim ColumnName(ColumnCount - 1)
                    ReDim ColumnType(ColumnCount - 1)
                    For i = 0 To ColumnCount - 1
                        ColumnName(i) = ColNameBAK(i, 0)
                        ColumnType(i) = ColNameBAK(i, 1)
                    Next
                    ShowAllColumns = False
                End If
            End If
            ' Wide tables size columns to the displayed cells, ignoring headers. Narrower ones
            ' keep the fixed widths set after binding.
            If ColumnName.Length > MaxColumn Then
                .DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.DisplayedCellsExceptHeader
            Else
                .DataGridView1.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.None
            End If
            Cursor.Current = Cursors.WaitCursor
            For i As Integer = 0 To ColumnName.Length - 1
                ' Type names are resolved as System.<name>, so "String" becomes System.String and
                ' "Double" becomes System.Double. Every column accepts DBNull for short rows.
                .workTable.Columns.Add(ColumnName(i), System.Type.GetType("System." & ColumnType(i)))
                .workTable.Columns.Item(i).AllowDBNull = True
            Next
            Cursor.Current = Cursors.Default
            .Text = FormTitle
            If .Visible = True Then
                If .WindowState = FormWindowState.Minimized Then
                    .WindowState = FormWindowState.Normal
                End If
            End If
            Application.DoEvents()
            If .Visible = False Then
                .MdiParent = Me
                .Show()
            ElseIf .WindowState = FormWindowState.Minimized Then
                .WindowState = FormWindowState.Normal
            End If
        End With
        Application.DoEvents()
        Cursor.Current = Cursors.WaitCursor
        Dim LineFeed As Integer = 0
        ' The maximum is one more than the expected row count, because the header step takes value
        ' 1.
        If NRow > 0 Then SetStatusStrip("Loading " & FormTitle, NRow + 1)
        Dim sr As StreamReader = Nothing
        Try
            sr = New StreamReader(ListViewFileName)
            ' BeginLoadData suspends notifications, index upkeep and constraints while rows are
            ' added; EndLoadData below turns them back on.
            Form5.workTable.BeginLoadData()
            Dim ncol As Integer = ColumnName.Length - 1
            Dim MyLine(ncol) As String
            Dim i As Integer
            Dim temp As String
            ' Skips the header with the same rules as the header parse: blank lines are ignored,
            ' and lines ending in & continue. MyLine(0) is only scratch here.
            For i = 0 To 99999
                MyLine(0) = Trim(sr.ReadLine)
                If Trim(MyLine(0)) = "" Then Continue For
                If MyLine(0).Substring(MyLine(0).Length - 1, 1) <> "&" Then
                    Exit For
                End If
            Next
            If NRow > 0 Then SetPrgValue(1)
            Dim index As Short
            Do While sr.Peek > -1
                Dim MyLine_i As String = ""
                MyLine(0) = ""
                ' And binds tighter than Or in VB, so this reads as (first index 0 and genotype)
                ' or all columns shown.
                If columnindex(0) = 0 And isGenoData Or ShowAllColumns Then 'LoadAll
                    ' Joins one logical row as in the header parse. Blanks are turned into commas
                    ' without being collapsed, so runs of blanks leave empty fields, and the split
                    ' below drops those.
                    Do While sr.Peek > -1
                        temp = Trim(sr.ReadLine())
                        If Trim(temp).Length = 0 Then 'skip empty lines
                        ElseIf temp.Substring(temp.Length - 1, 1) = "&" Then
                            MyLine_i = MyLine_i & " " & temp.Substring(0, temp.Length - 1)
                        Else
                            If MyLine_i = "" Then
                                MyLine_i = temp
                            Else
                                MyLine_i = MyLine_i & " " & temp
                            End If
                            Exit Do
                        End If
                    Loop
                    If Trim(MyLine_i).Length = 0 Then
                        Continue Do
                    ElseIf MyLine_i.Contains(" ") Then
                        MyLine_i = Replace(Trim(MyLine_i), " ", ",")
                    End If
                    ' Drops any leading commas so that the first non-empty field starts the row.
                    For i = 0 To MyLine_i.Length - 1
                        If MyLine_i.Substring(i, 1) <> "," Then
                            index = i
                            Exit For
                        End If
                    Next
                    If index > 0 Then MyLine_i = MyLine_i.Substring(index)
                Else
                    MyLine_i = Trim(sr.ReadLine())
                    ' Blank lines are skipped, and runs of blanks are one separator, as in the full
                    ' parse above.
                    If MyLine_i.Length = 0 Then Continue Do
                    Do While MyLine_i.Contains("  ") : MyLine_i = MyLine_i.Replace("  ", " ") : Loop
                    If MyLine_i.Contains(" ") Then MyLine_i = MyLine_i.Replace(" ", ",")
                    ' A trailing comma means every field, the last included, ends at a comma. That
                    ' lets the IndexOf steps below cut each field the same way.
                    MyLine_i += ","
                    Dim ids(2) As Integer
                    ' For genotypes, the ID goes straight into MyLine(0). ids(1) is then moved to
                    ' the comma ending field columnindex(0) - 1, and each wanted field is cut
                    ' between consecutive commas into MyLine(1) and onward. A row with too few
                    ' fields makes IndexOf return -1, and the Substring failure ends the load
                    ' through the Catch.
                    If isGenoData Then '(id,ipop),name,loci...
                        ids(0) = MyLine_i.IndexOf(",", 0)
                        MyLine(0) = MyLine_i.Substring(0, ids(0))
                        ids(1) = ids(0)
                        For i = 1 To columnindex(0) - 1
                            ids(1) = MyLine_i.IndexOf(",", ids(1) + 1)
                        Next
                        For i = 1 To columnindex(1) - columnindex(0) + 1
                            ids(2) = MyLine_i.IndexOf(",", ids(1) + 1)
                            MyLine(i) = MyLine_i.Substring(ids(1) + 1, ids(2) - ids(1) - 1)
                            ids(1) = ids(2)
                        Next
                    Else
                        ' Walks the fields by number. ido is the field index and iend the comma
                        ' that ends it. Field columnindex(0) starts just after the comma ending
                        ' the field before it; with a start of 0, ids(0) stays 0. The slice ends
                        ' at the comma after field columnindex(1).
                        Dim ido As Integer = -1, istart As Integer = -1, iend As Integer
                        Do
                            ido += 1
                            iend = MyLine_i.IndexOf(",", istart + 1)
                            If ido = columnindex(0) - 1 Then
                                ids(0) = iend + 1
                            ElseIf ido = columnindex(1) Then
                                ids(1) = iend
                                Exit Do
                            End If
                            istart = iend
                        Loop
                        ' When the range reaches the last column, the slice runs to the appended
                        ' comma at the end of the line.
                        If columnindex(1) = NumLoci - 1 Then ids(1) = MyLine_i.Length - 1
                        MyLine_i = MyLine_i.Substring(ids(0), ids(1) - ids(0) + 1)
                    End If
                End If
                ' MyLine(0) is still empty for full rows and for plain-data slices, which are
                ' split here. The genotype slice has already filled MyLine.
                If MyLine(0) = "" Then
                    If MyLine_i.Length > 0 Then
                        Dim MyLine2() As String = Split(MyLine_i, ",")
                        ' A row whose first field is empty is skipped rather than loaded.
                        If MyLine2(0) = "" Then Continue Do
                        index = -1
                        For i = 0 To MyLine2.Length - 1
                            If MyLine2(i) = "" Then Continue For
                            index = index + 1
                            MyLine(index) = MyLine2(i)
                        Next
                        ' Slots past the last field are set to Nothing, so short rows load as
                        ' DBNull instead of keeping values from the previous row.
                        If index < ncol Then
                            For i = index + 1 To ncol
                                MyLine(i) = Nothing
                            Next
                        End If
                    Else
                        For i = 0 To ncol
                            MyLine(i) = Nothing
                        Next
                    End If
                End If
                ' MyLine is reused for every row. With no primary key, LoadDataRow adds a new row
                ' each time, and True marks it as accepted.
                Form5.workTable.LoadDataRow(MyLine, True)
                LineFeed = LineFeed + 1
                If NRow > 0 Then SetPrgValue(LineFeed + 1)
                ' Loading stops at one million rows to limit memory.
                If LineFeed = 1000000 Then
                    MsgBox("Only the first 1000000 lines are shown.", MsgBoxStyle.Information, "Warning: Showing part of the results to save memory!")
                    Exit Do
                End If
            Loop
            Form5.workTable.EndLoadData()
            sr.Close()

        Catch ex As Exception
            ' Any parse or read failure closes the reader, shows the exception text and hides the
            ' strip. The grid is left unbound.
            If sr IsNot Nothing Then sr.Close()
            MsgBox(ex.Message)
            If NRow > 0 Then nullStatusStrip("")
            Exit Sub
        End Try
        If NRow > 0 Then nullStatusStrip("")

        With Form5.DataGridView1
            Try
                .DataSource = Form5.workTable
            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            End Try

            Dim ColumnWidth As Integer
            ColumnWidth = Math.Max(1, .ColumnCount)
            ' Splits the grid width, less the row headers, evenly among the columns, with a floor
            ' of 60. Example: (1000 - 41) / 4 + 0.5 = 240.25, which rounds to 240. Math.Max(1, …)
            ' above avoids dividing by zero when there are no columns.
            ColumnWidth = Math.Max(60, Math.Round((.Size.Width - .RowHeadersWidth) / ColumnWidth + 0.5))
            For i As Integer = 0 To .ColumnCount - 1
                .Columns.Item(i).Width = ColumnWidth
                ' ColumnType is indexed by grid column, which relies on the grid columns following
                ' ColumnName order. Double columns display with four decimals.
                If ColumnType(i) = "Double" Then .Columns(i).DefaultCellStyle.Format = "F4"
                ' Views with index 11 to 20, or 32, keep file order. All others can be sorted by
                ' clicking a header.
                If Form5ListviewIndex >= 11 And Form5ListviewIndex <= 20 OrElse Form5ListviewIndex = 32 Then
                    .Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable
                Else
                    .Columns(i).SortMode = DataGridViewColumnSortMode.Automatic
                End If
            Next

        End With
        Cursor.Current = Cursors.Default
        Form5.Focus()
    End Sub

    ''' <summary>
    ''' Fills ColumnWidth with character counts: the longest of each header and its cell texts, plus
    ''' 2 for every column after the first. The ListView is used when MyListView is set; otherwise
    ''' the grid is.
    ''' </summary>
    Private Sub DetermineColumnWidth(ByRef ColumnWidth() As Integer, ByVal NumCol As Integer)
        Dim i As Integer, j As Integer, len As Integer
        If MyListView Is Nothing Then
            For i = 0 To NumCol - 1
                ColumnWidth(i) = MyDataGridView.Columns(i).Name.Length
            Next
            For i = 0 To MyDataGridView.RowCount - 1
                For j = 0 To NumCol - 1
                    len = MyDataGridView.Rows(i).Cells(j).Value.ToString.Length
                    If len > ColumnWidth(j) Then ColumnWidth(j) = len
                Next
            Next
        Else
            For i = 0 To NumCol - 1
                ColumnWidth(i) = MyListView.Columns(i).Text.Length
            Next
            For i = 0 To MyListView.Items.Count - 1
                For j = 0 To MyListView.Items(i).SubItems.Count - 1
                    len = MyListView.Items(i).SubItems(j).Text.Length
                    If len > ColumnWidth(j) Then ColumnWidth(j) = len
                Next
            Next
        End If
        For i = 1 To NumCol - 1
            ColumnWidth(i) += 2
        Next
    End Sub

    Private Sub FullSibshipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FullSibshipToolStripMenuItem.Click
        Dim FormTitle As String
        CheckFileExist(ProjectName, ".FullSibDyad")
        If ListViewFileName.Length = 0 Then Exit Sub
        FormTitle = "Fullsib Dyad and Probability"
        Form5ListviewIndex = 21
        ' Three type entries cover the first three columns. Because the default is also String,
        ' every column of this view is String.
        Dim head() As String = {"String", "String", "String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub SelfingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelfingToolStripMenuItem.Click
        Dim FormTitle As String
        CheckFileExist(ProjectName, ".Selfer")
        If ListViewFileName.Length = 0 Then Exit Sub
        FormTitle = "Selfing individual and Probability"
        Form5ListviewIndex = 22
        ' Two String entries for the leading columns; any further columns also default to String.
        Dim head() As String = {"String", "String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub HalfSibshipToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HalfSibshipToolStripMenuItem.Click
        Dim FormTitle As String
        CheckFileExist(ProjectName, ".HalfSibDyad")
        If ListViewFileName.Length = 0 Then Exit Sub
        FormTitle = "Halfsib Dyad and Probability"
        Form5ListviewIndex = 22
        Dim head() As String = {"String", "String", "String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

    Private Sub PaternityToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaternityToolStripMenuItem.Click
        Dim FormTitle As String
        CheckFileExist(ProjectName, ".Paternity")
        If ListViewFileName.Length = 0 Then Exit Sub
        FormTitle = "Paternity"
        Form5ListviewIndex = 23
        Dim head() As String = {"String", "String", "String"}
        LoadDataToListView(ListViewFileName, FormTitle, head)
    End Sub

#End Region

End Class
