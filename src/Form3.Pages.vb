Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region "  Common  "
    ''' <summary>
    ''' Shows MSG in the status strip and resets the progress bar to start at 0 with Max as its end.
    ''' It also sets the wait cursor. DoEvents lets the form repaint before the long load that
    ''' callers start next. nullStatusStrip undoes each of these settings.
    ''' </summary>
    Sub SetStatusStrip(ByVal MSG As String, ByVal Max As Integer)
        ToolStripStatusLabel4.Text = MSG
        ToolStripProgressBar4.Value = 0
        ToolStripProgressBar4.Maximum = Max
        StatusStrip4.Visible = True
        Cursor.Current = Cursors.WaitCursor
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' An empty ErrorMSG means success and shows no box. Any other text is shown while the strip is
    ''' still visible, and only then is the strip hidden and the cursor restored.
    ''' </summary>
    Friend Sub nullStatusStrip(ByVal ErrorMSG As String)
        If ErrorMSG.Length > 0 Then
            MyErrorMsgBox(ErrorMSG)
        End If
        ToolStripStatusLabel4.Text = ""
        ToolStripProgressBar4.Value = 0
        StatusStrip4.Visible = False
        Cursor.Current = Cursors.Default
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Value is the whole number of at most 9 digits that Text holds when it is not below Minimum,
    ''' else -1.
    ''' </summary>
    Private Sub ConvertTextToInteger(ByVal Text As String, ByRef Value As Integer, ByVal Minimum As Integer)
        ' The 9-character cap counts a sign too, so "-12345678" passes and "1234567890" does not.
        ' AllowLeadingSign alone rejects spaces, separators and decimals. Example: "42" with
        ' Minimum 1 gives 42; "0" with Minimum 1 gives -1. Callers whose Minimum is 0 or more can
        ' read -1 as failure.
        If Text.Length > 9 OrElse Not Integer.TryParse(Text, Globalization.NumberStyles.AllowLeadingSign, Nothing, Value) OrElse Value < Minimum Then Value = -1
    End Sub

    ''' <summary>The ID of marker Locus where the markers are loaded, else the locus number.</summary>
    Private Sub GetMarkerID(ByVal Locus As Integer, ByRef MarkerText As String)
        ' The item count is tested first, so AndAlso never reaches GetUpperBound when no markers
        ' are loaded. In this file the list gets items only after MarkerID is ReDim'd. The bound
        ' test keeps a locus beyond the loaded count inside the array. Example: Locus 2 with no
        ' markers gives "3", a 1-based number.
        If MarkerTypeListView.Items.Count > 0 AndAlso Locus <= MarkerID.GetUpperBound(0) AndAlso MarkerID(Locus) <> "" Then
            MarkerText = MarkerID(Locus)
        Else
            MarkerText = (Locus + 1).ToString
        End If
    End Sub

    ''' <summary>
    ''' Index of ID in SortedIDs(0 .. LastIndex), sorted by Array.Sort, or -1 when it is absent.
    ''' </summary>
    Private Sub LocateOffspring(ByVal SortedIDs() As String, ByVal LastIndex As Integer, ByVal ID As String, ByRef Index As Integer)
        ' Only entries 0 to LastIndex are searched, and they must be in Array.Sort's default
        ' order. A miss returns the complement of the insertion point, which is made -1. Example:
        ' {"A1","B2","C3"}, LastIndex 2: "B2" gives 1; "B1" gives -2, then -1. With duplicates,
        ' any matching index may come back.
        Index = Array.BinarySearch(SortedIDs, 0, LastIndex + 1, ID)
        If Index < 0 Then Index = -1
    End Sub

    ''' <summary>
    ''' Copies the file picked in OpenFileDialog1 into the project as FileName, which ListViewFileName
    ''' then names. The bytes are read first, so picking the project's own file leaves it as it is.
    ''' </summary>
    Private Sub CopyIntoProject(ByVal FileName As String)
        ' ListViewFileName is set before the copy, so it names the project file even if the copy
        ' throws. WriteAllBytes replaces an existing file of that name. Read or write errors are
        ' not caught here; they pass to the calling click handler.
        ListViewFileName = ProjectPath & "\" & FileName
        System.IO.File.WriteAllBytes(ListViewFileName, System.IO.File.ReadAllBytes(OpenFileDialog1.FileName))
    End Sub

    ''' <summary>
    ''' Columns are cleared with the items, so the next load builds its headers from nothing instead
    ''' of adding to old ones.
    ''' </summary>
    Private Sub ClearListView(ByVal List As ListView)
        List.Items.Clear()
        List.Columns.Clear()
    End Sub

    ''' <summary>
    ''' Loads the genotype file the user picks into List, after a copy of it is made in the project
    ''' as Kind & "Genotype.txt". ErrorFlag is 0 when the file holds as many individuals as
    ''' NumberBox gives, else 1.
    ''' </summary>
    Private Sub LoadGenotypeToListView(ByRef ErrorFlag As Integer, ByVal List As ListView, ByVal NumberBox As TextBox, ByVal FileLabel As Label, ByVal LoadButton As RadioButton, ByVal CheckButton As RadioButton, ByVal MK As Integer, ByVal Kind As String)
        ' The number box is tested before any dialog opens. An invalid count ends the load with
        ' ErrorFlag as that check set it.
        CheckNumIndivInput(ErrorFlag, NumberBox, Kind.ToLower & " individuals", 1)
        If ErrorFlag <> 0 Then Exit Sub
        ' From here every early exit (dialog cancelled, no rows, count mismatch) leaves 1. Only
        ' the end of the method sets 0.
        ErrorFlag = 1
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' The copy is made before the file is read. A file that later fails the checks still stays
        ' in the project under this name.
        CopyIntoProject(Kind & "Genotype.txt")
        ClearListView(List)
        Dim intColumns, intRows As Integer
        SetStatusStrip("Loading " & Kind.ToLower & " genotypes", CInt(NumberBox.Text))
        ' The first pass, with True, is used here only for intColumns, so headers can be made
        ' before rows are filled. Example: intColumns 5 gives headers ID, 1, 2, 3, 4.
        LoadListViewFile(List, intColumns, intRows, True, MK)
        ' No rows means no headers are added and ErrorFlag stays 1.
        If intRows = 0 Then Exit Sub
        List.Columns.Add("ID", ListViewColumnWidth)
        For i As Integer = 1 To intColumns - 1
            List.Columns.Add(i.ToString, ListViewColumnWidth)
        Next
        ' The strip is set again so progress starts from 0 for the second, filling pass.
        SetStatusStrip("Loading " & Kind.ToLower & " genotypes", CInt(NumberBox.Text))
        LoadListViewFile(List, intColumns, intRows, False, MK)
        If intRows = 0 Then Exit Sub
        ' On a mismatch the loaded rows stay in List, but the label is not set and Check stays
        ' off.
        If intRows <> CInt(NumberBox.Text) Then
            MyErrorMsgBox("Number of " & Kind.ToLower & " individuals in the text box, " & NumberBox.Text & ", is not equal to the number (" & intRows.ToString & ") in the file " & OpenFileDialog1.FileName & "!")
            Exit Sub
        End If
        FileLabel.Text = System.IO.Path.GetFileName(OpenFileDialog1.FileName)
        FileLabel.Visible = True
        ' Check is turned on only here, after the row count has matched the number box.
        CheckButton.Enabled = True
        ErrorFlag = 0
    End Sub

    ''' <summary>
    ''' Candidate males of a haplodiploid species are haploid. A male list in two columns per locus
    ''' is cut to one where both alleles are equal (OKtoSave True); a male with two different
    ''' alleles at a locus is named in ErrorInfo and the list is left as it is.
    ''' </summary>
    Private Sub CandidateGenotypeRepair(ByVal List As ListView, ByRef ErrorInfo As String, ByRef OKtoSave As Boolean)
        ' Both outputs are reset first, so each early exit reads as nothing done and no error.
        ErrorInfo = ""
        OKtoSave = False
        Dim NumLoci As Integer
        ' Runs only for a haplodiploid project whose loci count parses.
        If Not HaploDiploid.Checked OrElse Not Integer.TryParse(NumberOfMarker.Text, NumLoci) Then Exit Sub
        ' Needs the ID column plus two per locus; any other count is left alone. Example: NumLoci
        ' 3 needs 7 columns: ID, a1 b1, a2 b2, a3 b3.
        If List.Columns.Count <> 1 + 2 * NumLoci Then Exit Sub
        Dim k As Integer, MarkerText As String = ""
        ' Every row is checked before anything is removed, so a male with two different alleles
        ' leaves the list whole. Locus k sits in sub-items 2k+1 and 2k+2.
        For Each Item As ListViewItem In List.Items
            For k = 0 To NumLoci - 1
                If Item.SubItems(2 * k + 1).Text <> Item.SubItems(2 * k + 2).Text Then
                    GetMarkerID(k, MarkerText)
                    ErrorInfo = "Male " & Item.Text & " has two different alleles at locus " & (k + 1).ToString & ", " & MarkerText & ", but males of a haplodiploid species are haploid!" & vbNewLine & "Please check & correct genotype data and then reload."
                    Exit Sub
                End If
            Next
        Next
        ' Second alleles are removed from the last locus down, so earlier indexes do not shift.
        ' Example: NumLoci 3 removes 6, then 4, then 2, leaving ID, a1, a2, a3.
        For Each Item As ListViewItem In List.Items
            For k = NumLoci - 1 To 0 Step -1
                Item.SubItems.RemoveAt(2 * k + 2)
            Next
        Next
        ' Columns are removed at the same positions, 6, 4 and 2 for three loci, so headers stay in
        ' line with the sub-items.
        For k = NumLoci To 1 Step -1
            List.Columns.RemoveAt(2 * k)
        Next
        ' The remaining headers still read 1, 3, 5 (from the load's numbering) and are renumbered
        ' 1, 2, 3.
        For k = 1 To NumLoci
            List.Columns(k).Text = k.ToString
        Next
        OKtoSave = True
    End Sub

    ''' <summary>
    ''' Writes FileName afresh: a header of the column names, then the rows of List.
    ''' </summary>
    Private Sub SavingInput(ByVal FileName As String, ByVal List As ListView, ByRef ErrorInfo As String, ByVal Message As String)
        ' The progress maximum is the number of rows to write.
        SetStatusStrip(Message, List.Items.Count)
        Dim Header As String = ""
        ' Each column name is followed by a space, so the header line ends with one.
        For Each Column As ColumnHeader In List.Columns
            Header = Header & Column.Text & " "
        Next
        Try
            ' WriteAllText replaces any old file. AppendInput is called only after the header is
            ' in place. The Catch covers failures from either call.
            System.IO.File.WriteAllText(FileName, Header & vbCrLf)
            AppendInput(FileName, List, ErrorInfo)
        Catch ex As Exception
            ErrorInfo = "Error saving " & FileName & "!" & vbCrLf & ex.Message
            MyErrorMsgBox(ErrorInfo)
        End Try
        ' The strip is cleared on both outcomes. An empty text is passed so a failure is not shown
        ' in a second box.
        nullStatusStrip("")
    End Sub
#End Region

#Region "  Wizard  "
    ''' <summary>True once Save Data has written the project.</summary>
    Private DataSaved As Boolean

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' This flag is lowered only around programmatic text clears in
        ' FemaleGTypeTextBox_TextChanged.
        TextBoxChangeRespond = True
        SetPageNotChecked(0, NumPages - 1, 1)
        ' Every Load and Check button starts disabled. The offspring and female count handlers in
        ' this file turn theirs on once a valid number is typed.
        For Each Button As RadioButton In {OffGTypeRadioButtonLoad, OffGTypeRadioButtonCheck, MaleGTypeRadioButtonLoad, MaleGTypeRadioButtonCheck, FemaleGTypeRadioButtonLoad, FemaleGTypeRadioButtonCheck}
            Button.Enabled = False
        Next
        ' These handlers are attached in Load, after the designer code has run. Events raised
        ' while the form is being built do not reach them.
        AddHandler MaleGTypeTextBox.TextChanged, AddressOf MaleGTypeTextBox_TextChanged
        AddHandler MaleGTypeRadioButtonLoad.Click, AddressOf MaleGTypeRadioButtonLoad_Click
        AddHandler OffspringGenotypes.Enter, AddressOf OffspringGenotypes_Enter
        AddHandler OffspringGenotypes.SizeChanged, AddressOf TabPage1_SizeChanged
    End Sub

    ''' <summary>
    ''' Once Save has written the project, the close it triggers goes through with no prompt.
    ''' </summary>
    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If DataSaved Then Exit Sub
        Dim DataLoaded As Boolean = False
        ' Only ListViews placed directly on a tab page are seen. One inside a panel or group box
        ' does not count as loaded data.
        For Each Page As TabPage In TabControl1.TabPages
            For Each Item As Control In Page.Controls
                If TypeOf Item Is ListView AndAlso CType(Item, ListView).Items.Count > 0 Then DataLoaded = True
            Next
        Next
        ' Answering No cancels the close. With no rows loaded, the wizard closes without asking.
        If DataLoaded AndAlso MsgBox("The data loaded have not been saved!" & vbCrLf & "Close the wizard without saving?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Enquiry") = MsgBoxResult.No Then e.Cancel = True
    End Sub

    ''' <summary>
    ''' Serves both probability boxes. The invariant culture means "0.5" is accepted and "0,5" is
    ''' not, in any locale. An empty box fails the parse and shows the error. Both bounds, 0 and 1,
    ''' are allowed.
    ''' </summary>
    Private Sub MotherInCndProb_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MotherInCndProb.TextChanged, FatherInCndProb.TextChanged
        Dim Box As TextBox = CType(sender, TextBox), Prob As Double
        If Double.TryParse(Box.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Prob) AndAlso Prob >= 0 AndAlso Prob <= 1 Then
            ErrorProvider1.SetError(Box, "")
        Else
            ErrorProvider1.SetError(Box, "The probability must be a number from 0 to 1!")
        End If
    End Sub
#End Region

#Region "  Page: Markers  "
    ''' <summary>
    ''' Loads the marker file: a line each of marker IDs, marker types (0 codominant, 1 dominant),
    ''' allelic dropout rates and other error rates, a value per locus.
    ''' </summary>
    Private Sub LoadMarkerTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadMarkerTypes.Click
        Dim NumLoci As Integer
        ' The page is marked not done first, so a cancel or any failed check leaves it not done.
        PageChecked(1) = False
        If Not Integer.TryParse(NumberOfMarker.Text, NumLoci) OrElse NumLoci < 1 Then
            MyErrorMsgBox("The number of loci must be a whole number above 0!")
            Exit Sub
        End If
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ' This name is recorded before validation, so it holds even when the file is then
        ' rejected.
        MarkerFileName = OpenFileDialog1.FileName
        Dim Rows As New Collections.Generic.List(Of String())
        ' Blank lines are dropped. Fields split on spaces, commas or tabs, and empty entries are
        ' removed, so "a, b" gives two fields. Only the first four non-blank lines are used.
        For Each Line As String In System.IO.File.ReadAllLines(MarkerFileName)
            If Line.Trim.Length > 0 Then Rows.Add(Line.Split({" "c, ","c, vbTab(0)}, StringSplitOptions.RemoveEmptyEntries))
        Next
        Dim RowName() As String = {"marker IDs", "marker types", "allelic dropout rates", "other error rates"}
        Dim ErrorMessage As String = ""
        Dim k, r As Integer
        ' The arrays are sized to NumLoci before validation. A rejected file leaves them partly
        ' filled.
        ReDim MarkerID(NumLoci - 1), MarkerDom(NumLoci - 1), DropRate(NumLoci - 1), FalseRate(NumLoci - 1)
        If Rows.Count < 4 Then ErrorMessage = "The marker file must have a line each of " & String.Join(", ", RowName) & "!"
        ' Math.Min keeps a file of fewer than four lines from indexing missing rows. The test on
        ' ErrorMessage keeps only the first fault found.
        For r = 0 To Math.Min(Rows.Count, 4) - 1
            If ErrorMessage = "" AndAlso Rows(r).Length <> NumLoci Then ErrorMessage = "The line of " & RowName(r) & " has " & Rows(r).Length.ToString & " values, but the number of loci is " & NumLoci.ToString & "!"
        Next
        ' The check at the top exits at once after an earlier fault, so Rows is never indexed past
        ' a short line.
        For k = 0 To NumLoci - 1
            If ErrorMessage <> "" Then Exit For
            MarkerID(k) = Rows(0)(k)
            ' Only the exact text "0" or "1" passes, so "01" or "1.0" is rejected. That makes the
            ' CByte below certain to succeed.
            If Rows(1)(k) <> "0" AndAlso Rows(1)(k) <> "1" Then
                ErrorMessage = "The type of marker " & MarkerID(k) & " is " & Rows(1)(k) & ", but it must be 0 (codominant) or 1 (dominant)!"
                Exit For
            End If
            MarkerDom(k) = CByte(Rows(1)(k))
            ' Exit For here leaves only this inner loop. The outer loop then stops at its first
            ' line on the next locus.
            For r = 2 To 3
                Dim Rate As Single
                If Not Single.TryParse(Rows(r)(k), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Rate) OrElse Rate < 0 OrElse Rate > 1 Then
                    ' TrimEnd turns a plural row name into a singular, e.g. "allelic dropout
                    ' rates" into "allelic dropout rate".
                    ErrorMessage = "The " & RowName(r).TrimEnd("s"c) & " of marker " & MarkerID(k) & " is " & Rows(r)(k) & ", but it must be from 0 to 1!"
                    Exit For
                End If
                If r = 2 Then DropRate(k) = Rate Else FalseRate(k) = Rate
            Next
        Next
        ' The list is emptied before the error test. After a failed load it is empty, so
        ' GetMarkerID falls back to locus numbers.
        ClearListView(MarkerTypeListView)
        If ErrorMessage <> "" Then
            MyErrorMsgBox(ErrorMessage)
            Exit Sub
        End If
        ' 0 means all codominant, 1 all dominant, 2 mixed. Example: types {0,1,0} give 2.
        SameMarkerType = If(Array.TrueForAll(MarkerDom, Function(t) t = 0), CByte(0), If(Array.TrueForAll(MarkerDom, Function(t) t = 1), CByte(1), CByte(2)))
        ' The file is copied into the project only after every line has passed.
        CopyIntoProject("MarkerTypeErrorRate.txt")
        Dim intColumns, intRows As Integer
        LoadListViewFile(MarkerTypeListView, intColumns, intRows, False, 0)
        PageChecked(1) = True
    End Sub

    ''' <summary>
    ''' Loads the known allele frequencies: a header line, then per locus a line of its alleles and a
    ''' line of their frequencies.
    ''' </summary>
    Private Sub KnownAlleleFrequencyLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KnownAlleleFrequencyLoad.Click
        ' The file is accepted only when the Known option is chosen.
        If Not AlleleFrequencyKnown.Checked Then
            MyErrorMsgBox("Choose Known allele frequency first!")
            Exit Sub
        End If
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        CopyIntoProject("AlleleFrequency.txt")
        ClearListView(AlleleFrequencyListView)
        Dim intColumns, intRows As Integer
        ' Val reads leading digits only: "12" gives 12, "" gives 0. Two lines per locus, so 10
        ' loci give a maximum of 20.
        SetStatusStrip("Loading allele frequency data", 2 * CInt(Val(NumberOfMarker.Text)))
        LoadListViewFile(AlleleFrequencyListView, intColumns, intRows, False, 0)
        ' A load with no rows gives no message. A mismatch is only reported; the list and the copy
        ' stay as loaded.
        If intRows > 0 AndAlso intRows <> 2 * CInt(Val(NumberOfMarker.Text)) Then MyErrorMsgBox("The allele frequency file has " & intRows.ToString & " lines after its header, but 2 are needed for each of the " & NumberOfMarker.Text & " loci!")
    End Sub
#End Region

#Region "  Pages: Genotypes  "
    Private Sub OffGTypeTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OffGTypeTextBox.TextChanged
        Dim ErrorFlag As Integer
        ' At least one offspring is required.
        CheckNumIndivInput(ErrorFlag, OffGTypeTextBox, "offspring", 1)
        OffGTypeRadioButtonLoad.Enabled = (ErrorFlag = 0)
        OffGTypeRadioButtonCheck.Enabled = (ErrorFlag = 0)
        ' Any edit makes page 2 not done, so the data must be checked again.
        PageChecked(2) = False
    End Sub

    Private Sub OffGTypeRadioButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffGTypeRadioButtonLoad.Click
        Dim ErrorFlag As Integer
        PageChecked(2) = False
        LoadGenotypeToListView(ErrorFlag, OffGTypeListView, OffGTypeTextBox, OffGTypeLabel, OffGTypeRadioButtonLoad, OffGTypeRadioButtonCheck, 1, "Offspring")
        ' The project path is recorded only after a load whose row count matched.
        If ErrorFlag = 0 Then OffGtypeFileName = ProjectPath & "\OffspringGenotype.txt"
    End Sub

    ''' <summary>
    ''' Checks a page's genotypes against the markers, which must be loaded first; the page is done
    ''' when they pass.
    ''' </summary>
    Private Sub CheckGenotypePage(ByVal Page As Integer, ByVal NumberBox As TextBox, ByVal List As ListView, ByVal IndivType As String, ByVal MinimumNum As Integer)
        PageChecked(Page) = False
        ' PageChecked(1) becomes True only at the end of a marker load that passed all its checks.
        If Not PageChecked(1) Then
            MyErrorMsgBox("Load the marker types and error rates (page Markers) first!")
            Exit Sub
        End If
        Dim intColumns, intRows As Integer, ErrorMessage As String = ""
        CheckGenotypeData(intColumns, intRows, NumberBox, List, IndivType, ErrorMessage, MinimumNum)
        ' The page is done exactly when CheckGenotypeData leaves ErrorMessage empty. The column
        ' and row counts are not used here.
        PageChecked(Page) = (ErrorMessage = "")
    End Sub

    Private Sub OffGTypeRadioButtonCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffGTypeRadioButtonCheck.Click
        CheckGenotypePage(2, OffGTypeTextBox, OffGTypeListView, "offspring", 1)
    End Sub

    Private Sub MaleGTypeRadioButtonCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MaleGTypeRadioButtonCheck.Click
        CheckGenotypePage(3, MaleGTypeTextBox, MaleGTypeListView, "candidate male", 0)
    End Sub

    Private Sub FemaleGTypeRadioButtonCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FemaleGTypeRadioButtonCheck.Click
        CheckGenotypePage(4, FemaleGTypeTextBox, FemaleGTypeListView, "candidate female", 0)
    End Sub

    Private Sub FemaleGTypeTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FemaleGTypeTextBox.TextChanged
        Dim ErrorFlag As Integer
        ' A minimum of 0 is allowed, because a project may have no female candidates.
        CheckNumIndivInput(ErrorFlag, FemaleGTypeTextBox, "female candidates", 0)

        ' Stays 0 when the typed text is invalid; the block below then leaves every control as it
        ' was.
        Dim CandidateNumber As Integer = 0

        If ErrorFlag = 0 Then
            CandidateNumber = CInt(FemaleGTypeTextBox.Text)
            If CandidateNumber > 0 Then
                FemaleGTypeRadioButtonLoad.Enabled = True
                FemaleGTypeRadioButtonCheck.Enabled = True
                ' The excluded-maternity box was disabled by an earlier count of 0. Its list is
                ' cleared as it is re-enabled, so old rows do not come back.
                If Not (NumExcMaternityTextBox.Enabled) Then
                    ClearListView(ExcMaternityListView)
                    NumExcMaternityTextBox.Enabled = True
                End If
                SetPageNotChecked(4, 8, 2)
            Else
                ' With no female candidates, the female page and the excluded-maternity page count
                ' as done, and known maternity is marked not done. The excluded-maternity inputs
                ' are cleared and disabled.
                If FemaleGTypeListView IsNot Nothing Then ClearListView(FemaleGTypeListView)
                PageChecked(4) = True
                PageChecked(6) = False
                PageChecked(8) = True
                ClearListView(ExcMaternityListView)
                LoadExcMaternityRadioButton.Enabled = False
                CheckExcMaternityRadioButton.Enabled = False
                ' The flag is lowered only while the two boxes are cleared in code, then raised
                ' again.
                TextBoxChangeRespond = False
                NumExcMaternityTextBox.Text = ""
                MaternityTextBox.Text = ""
                TextBoxChangeRespond = True
                NumExcMaternityTextBox.Enabled = False
            End If
            FemaleGTypeRadioButtonLoad.Visible = (CandidateNumber > 0)
            FemaleGTypeRadioButtonCheck.Visible = (CandidateNumber > 0)
            FemaleGTypeRadioButtonCheck.Checked = (CandidateNumber <= 0)
            ' The probability that the mother is among the candidates is shown only when there are
            ' candidates.
            MotherInCndProb.Visible = (CandidateNumber > 0)
            MotherInCndProbLabel.Visible = (CandidateNumber > 0)
        End If
    End Sub

    Private Sub FemaleGTypeRadioButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FemaleGTypeRadioButtonLoad.Click
        Dim ErrorFlag As Integer
        LoadGenotypeToListView(ErrorFlag, FemaleGTypeListView, FemaleGTypeTextBox, FemaleGtypeLabel, FemaleGTypeRadioButtonLoad, FemaleGTypeRadioButtonCheck, 0, "Female")
        If ErrorFlag <> 0 Then Exit Sub
        FemaleGtypeFileName = ProjectPath & "\FemaleGenotype.txt"
        ' A new female file undoes the pages that depend on the female candidates.
        SetPageNotChecked(4, 8, 2)
    End Sub
#End Region

#Region "  Pages: Known and Excluded Parentage  "
    ''' <summary>
    ''' A page's number of offspring, a whole number from 0: Load and Check on when above 0; 0 makes
    ''' the page done, any other change not done.
    ''' </summary>
    Private Sub ParentageNumberChanged(ByVal Page As Integer, ByVal NumberBox As TextBox, ByVal LoadButton As RadioButton, ByVal CheckButton As RadioButton, ByVal Item As String)
        Dim ErrorFlag As Integer
        CheckNumIndivInput(ErrorFlag, NumberBox, Item, 0)
        ' An invalid entry counts as 0 here but does not mark the page done. Example: "3" turns
        ' the buttons on and leaves the page not done; "0" turns them off and marks it done; "abc"
        ' turns them off and leaves it not done.
        Dim Number As Integer = If(ErrorFlag = 0, CInt(NumberBox.Text), 0)
        LoadButton.Enabled = (ErrorFlag = 0 AndAlso Number > 0)
        CheckButton.Enabled = LoadButton.Enabled
        PageChecked(Page) = (ErrorFlag = 0 AndAlso Number = 0)
    End Sub

    ''' <summary>Loads the file the user picks into List, and copies it into the project as FileName.</summary>
    Private Sub LoadParentage(ByVal Page As Integer, ByVal List As ListView, ByVal FileName As String)
        ' Not done until the Check button passes the new rows.
        PageChecked(Page) = False
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        CopyIntoProject(FileName)
        ClearListView(List)
        Dim intColumns, intRows As Integer
        ' The row count is not known here, so the progress maximum is fixed at 100.
        SetStatusStrip("Loading " & FileName, 100)
        LoadListViewFile(List, intColumns, intRows, False, 0)
    End Sub

    ''' <summary>
    ''' A page is done when it has as many rows as its number, each offspring ID among the loaded
    ''' offspring and each parent ID after it among the loaded Parents, and its threshold, where it
    ''' has one, is a probability. Otherwise a message names the first row at fault.
    ''' </summary>
    Private Sub CheckParentage(ByVal Page As Integer, ByVal NumberBox As TextBox, ByVal List As ListView, ByVal Parents As ListView, ByVal Parent As String, ByVal Threshold As TextBox)
        PageChecked(Page) = False
        Dim ErrorMessage As String = "", Prob As Double, i, j As Integer
        ' Val turns an empty box into 0. An invalid threshold message on the next line replaces
        ' this one.
        If List.Items.Count <> Val(NumberBox.Text) Then ErrorMessage = "The number in the text box, " & NumberBox.Text & ", is not equal to the number (" & List.Items.Count.ToString & ") of rows loaded!"
        If Threshold IsNot Nothing AndAlso Not (Double.TryParse(Threshold.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Prob) AndAlso Prob >= 0 AndAlso Prob <= 1) Then ErrorMessage = "The exclusion threshold must be a probability from 0 to 1!"
        For i = 0 To List.Items.Count - 1
            If ErrorMessage <> "" Then Exit For
            Dim Row As ListViewItem = List.Items(i)
            ' Within a row, an offspring not found replaces this message. Parents are then not
            ' checked.
            If Row.SubItems.Count < 2 Then ErrorMessage = "Row " & (i + 1).ToString & ", " & Row.Text & ", names no " & Parent & "!"
            ' Only item texts, the ID column, are searched, and only for whole matches, not
            ' prefixes.
            If OffGTypeListView.FindItemWithText(Row.Text, False, 0, False) Is Nothing Then ErrorMessage = "Row " & (i + 1).ToString & ": offspring " & Row.Text & " is not among the offspring!"
            ' Every sub-item after the first is a parent ID. The ErrorMessage test keeps the first
            ' unknown one. Example: row "O5 M2 M7" needs O5 among the offspring and both M2 and M7
            ' among Parents.
            For j = 1 To Row.SubItems.Count - 1
                If ErrorMessage = "" AndAlso Parents.FindItemWithText(Row.SubItems(j).Text, False, 0, False) Is Nothing Then ErrorMessage = "Row " & (i + 1).ToString & ": " & Parent & " " & Row.SubItems(j).Text & " of offspring " & Row.Text & " is not among the candidate " & Parent & "s!"
            Next
        Next
        If ErrorMessage <> "" Then
            MyErrorMsgBox(ErrorMessage)
        Else
            PageChecked(Page) = True
        End If
    End Sub

    Private Sub PaternityTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PaternityTextBox.TextChanged
        ParentageNumberChanged(5, PaternityTextBox, LoadPaternity, CheckPaternity, "offspring with known paternity")
    End Sub

    Private Sub LoadPaternity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadPaternity.Click
        LoadParentage(5, PaternityListView, "KnownPaternity.txt")
    End Sub

    Private Sub CheckPaternity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckPaternity.Click
        CheckParentage(5, PaternityTextBox, PaternityListView, MaleGTypeListView, "male", PaternityExcThreshold)
    End Sub

    Private Sub MaternityTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaternityTextBox.TextChanged
        ParentageNumberChanged(6, MaternityTextBox, LoadMaternity, CheckMaternity, "offspring with known maternity")
    End Sub

    Private Sub LoadMaternity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadMaternity.Click
        LoadParentage(6, MaternityListView, "KnownMaternity.txt")
    End Sub

    Private Sub CheckMaternity_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckMaternity.Click
        CheckParentage(6, MaternityTextBox, MaternityListView, FemaleGTypeListView, "female", MaternityExcThreshold)
    End Sub

    Private Sub NumExcPaternityTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumExcPaternityTextBox.TextChanged
        ParentageNumberChanged(7, NumExcPaternityTextBox, LoadExcPaternityRadioButton, CheckExcPaternityRadioButton, "offspring with excluded paternity")
    End Sub

    Private Sub LoadExcPaternityRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadExcPaternityRadioButton.Click
        LoadParentage(7, ExcPaternityListView, "ExcludedPaternity.txt")
    End Sub

    Private Sub CheckExcPaternityRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckExcPaternityRadioButton.Click
        CheckParentage(7, NumExcPaternityTextBox, ExcPaternityListView, MaleGTypeListView, "male", Nothing)
    End Sub

    Private Sub NumExcMaternityTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumExcMaternityTextBox.TextChanged
        ParentageNumberChanged(8, NumExcMaternityTextBox, LoadExcMaternityRadioButton, CheckExcMaternityRadioButton, "offspring with excluded maternity")
    End Sub

    Private Sub LoadExcMaternityRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadExcMaternityRadioButton.Click
        LoadParentage(8, ExcMaternityListView, "ExcludedMaternity.txt")
    End Sub

    Private Sub CheckExcMaternityRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckExcMaternityRadioButton.Click
        CheckParentage(8, NumExcMaternityTextBox, ExcMaternityListView, FemaleGTypeListView, "female", Nothing)
    End Sub
#End Region

#Region "  Page: Save  "
    ''' <summary>
    ''' With the markers, genotype pages and each known or excluded page that has a number done,
    ''' writes ProjectInformation.txt and the engine's input Colony2.dat, then opens the project.
    ''' </summary>
    Private Sub SaveRadioButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveRadioButton.Click
        ' Indexed by Page - 5, so pages 5 to 8 map to these four boxes in order.
        Dim Numbers() As TextBox = {PaternityTextBox, MaternityTextBox, NumExcPaternityTextBox, NumExcMaternityTextBox}
        For Page As Integer = 1 To 8
            ' Pages 1 to 4 must always be done. Pages 5 to 8 must be done only when their box
            ' holds a number above 0. Example: Paternity "0" skips page 5 even if it is not done.
            If Not PageChecked(Page) AndAlso (Page <= 4 OrElse Val(Numbers(Page - 5).Text) > 0) Then
                MyErrorMsgBox("The page " & TabControl1.TabPages(Page).Text & " is not done yet!")
                TabControl1.SelectedIndex = Page
                Exit Sub
            End If
        Next
        Dim Species As Integer = If(Monoecious.Checked, 1, 2)
        ' No selection (-1) becomes 0, the first prior.
        Dim Prior As Integer = Math.Max(0, ListBoxPrior.SelectedIndex)
        ' The code is written to the data file as it is, and 1 less than it indexes the run-length
        ' names below. Example: Long gives 3, named "Long".
        Dim RunLength As Integer = If(ShortRun.Checked, 1, If(LongRun.Checked, 3, If(VeryLongRun.Checked, 4, 2)))
        ' Method and Precision are both written as codes and used to index the name arrays below,
        ' so their order must match those arrays.
        Dim Method As Integer = If(RadioButton2.Checked, 0, If(RadioButton13.Checked, 2, 1))
        Dim Precision As Integer = If(RadioButton11.Checked, 0, If(RadioButton6.Checked, 2, If(RadioButton12.Checked, 3, 1)))
        Dim Info As New System.Text.StringBuilder
        Dim Choice = Sub(Name As String, Value As String) Info.AppendLine(Name & ": " & Value)
        Choice("Project", ProjectPath & "\" & ProjectName)
        Choice("Species", If(Species = 1, "Monoecious", "Dioecious"))
        Choice("Ploidy", If(HaploDiploid.Checked, "HaploDiploid", "Diploid"))
        Choice("Male mating", If(MaleMonogamy.Checked, "Monogamy", "Polygamy"))
        Choice("Female mating", If(FemaleMonogamy.Checked, "Monogamy", "Polygamy"))
        Choice("Inbreeding", If(RadioButtonInbreeding.Checked, "Yes", "No"))
        Choice("Clone", If(RadioButtonClone.Checked, "Yes", "No"))
        Choice("Update allele frequency", If(ComboBoxUpdateAlleleFre.SelectedIndex = 1, "Yes", "No"))
        Choice("Sibship size scaling", If(ComboBoxSibshipScale.SelectedIndex = 1, "Yes", "No"))
        Choice("Sibship prior", ListBoxPrior.Items(Prior).ToString)
        Choice("Paternal sibship size", PaternalSibshipSizeNumericUpDown.Value.ToString)
        Choice("Maternal sibship size", MaternalSibshipSizeNumericUpDown.Value.ToString)
        Choice("Allele frequency", If(AlleleFrequencyKnown.Checked, "Known", "Unknown"))
        Choice("Number of runs", NumRunNumericUpDown.Value.ToString)
        Choice("Length of run", {"Short", "Medium", "Long", "Very Long"}(RunLength - 1))
        Choice("Analysis method", {"PLS", "FL", "FPLS"}(Method))
        Choice("Likelihood precision", {"Low", "Medium", "High", "Very high"}(Precision))
        Choice("Random number seed", RandomNumberSeed.Value.ToString)
        Info.AppendLine("Note:")
        Info.AppendLine(ProjectNote.Text)
        System.IO.File.WriteAllText(ProjectPath & "\ProjectInformation.txt", Info.ToString)

        Dim Dat As New System.Text.StringBuilder
        ' Each value is padded to 28 characters, then " ! " and the comment follow. A longer value
        ' is not cut.
        Dim Setting = Sub(Value As String, Comment As String) Dat.AppendLine(Value.PadRight(28) & " ! " & Comment)
        Dim Path As String = "'" & ProjectPath & "\" & ProjectName & "'"
        Setting(Path, "Dataset name")
        Setting(Path, "Output file name")
        Setting(OffGTypeTextBox.Text, "Number of offspring in the sample")
        Setting(NumberOfMarker.Text, "Number of loci")
        Setting(RandomNumberSeed.Value.ToString, "Seed for random number generator")
        Setting(If(ComboBoxUpdateAlleleFre.SelectedIndex = 1, "1", "0"), "0/1=Not updating/updating allele frequency")
        Setting(Species.ToString, "2/1=Dioecious/Monoecious species")
        Setting(If(RadioButtonInbreeding.Checked, "1", "0"), "0/1=No inbreeding/inbreeding")
        Setting(If(HaploDiploid.Checked, "1", "0"), "0/1=Diploid species/HaploDiploid species")
        ' Two values share one line, separated by two spaces; other paired settings below do the
        ' same.
        Setting(If(MaleMonogamy.Checked, "1", "0") & "  " & If(FemaleMonogamy.Checked, "1", "0"), "0/1=Polygamy/Monogamy for males & females")
        Setting(If(RadioButtonClone.Checked, "1", "0"), "0/1=Clone inference =No/Yes")
        Setting(If(ComboBoxSibshipScale.SelectedIndex = 1, "1", "0"), "0/1=Scale full sibship=No/Yes")
        Setting(Prior.ToString, "0/1/2/3/4=No/Weak/Medium/Strong/Optimal sibship prior")
        ' The sizes line appears only when a prior is chosen, so the lines that follow move up
        ' when it is absent.
        If Prior > 0 Then Setting(PaternalSibshipSizeNumericUpDown.Value.ToString & "  " & MaternalSibshipSizeNumericUpDown.Value.ToString, "Average paternal & maternal sibship sizes")
        Setting(If(AlleleFrequencyKnown.Checked, "1", "0"), "0/1=Unknown/Known population allele frequency")
        If AlleleFrequencyKnown.Checked Then
            ' The header is skipped. The remaining lines alternate per locus: alleles, then
            ' frequencies. Allele counts come from the even lines.
            Dim Frequencies() As String = DataRows("AlleleFrequency.txt")
            Dim Counts As String = ""
            For j As Integer = 0 To Frequencies.Length \ 2 - 1
                ' DataRows has already reduced separators to single spaces, so splitting on a
                ' space counts fields. Example: "120 124 130" gives 3.
                Counts &= Frequencies(2 * j).Split(" "c).Length.ToString & " "
            Next
            Setting(Counts.TrimEnd, "Number of alleles per locus")
            AppendRows(Dat, Frequencies)
        End If
        Setting(NumRunNumericUpDown.Value.ToString, "Number of runs")
        Setting(RunLength.ToString, "Length of run")
        Setting("0", "0/1=Monitor method by Iterate#/Time in second")
        Setting("1", "Monitor interval in Iterate# / in seconds")
        Setting("1", "Windows version")
        Setting(Method.ToString, "0/1/2=PLS/FL/FPLS")
        Setting(Precision.ToString, "0/1/2/3=Low/Medium/High/Very high precision")
        ' The marker file has no header, so Skip 0 keeps all four lines.
        AppendRows(Dat, DataRows("MarkerTypeErrorRate.txt", 0))
        AppendRows(Dat, DataRows("OffspringGenotype.txt"))
        ' Val reads "." decimals like the invariant culture, so "0.5" is written as 0.5. Text that
        ' is not a number becomes 0.
        Setting(Val(FatherInCndProb.Text).ToString(Globalization.CultureInfo.InvariantCulture) & "  " & Val(MotherInCndProb.Text).ToString(Globalization.CultureInfo.InvariantCulture), "Prob. of dad/mum included in the candidates")
        ' Rows come from the project copies, so the counts are the file's data lines, not the
        ' list's items.
        Dim Males() As String = If(MaleGTypeListView.Items.Count > 0, DataRows("MaleGenotype.txt"), New String() {})
        Dim Females() As String = If(FemaleGTypeListView.Items.Count > 0, DataRows("FemaleGenotype.txt"), New String() {})
        Setting(Males.Length.ToString & "  " & Females.Length.ToString, "Numbers of candidate males & females")
        AppendRows(Dat, Males)
        AppendRows(Dat, Females)
        ' The threshold is written only when there are rows; otherwise it is 0.
        Setting(PaternityListView.Items.Count.ToString & "  " & If(PaternityListView.Items.Count > 0, PaternityExcThreshold.Text, "0"), "Number of offspring with known father & exclusion threshold")
        AppendRows(Dat, ListRows(PaternityListView, False))
        Setting(MaternityListView.Items.Count.ToString & "  " & If(MaternityListView.Items.Count > 0, MaternityExcThreshold.Text, "0"), "Number of offspring with known mother & exclusion threshold")
        AppendRows(Dat, ListRows(MaternityListView, False))
        Setting("0", "Number of known paternal sibships")
        Setting("0", "Number of known maternal sibships")
        Dim Excluded() As ListView = {ExcPaternityListView, ExcMaternityListView, ExcPaternalSibshipListView, ExcMaternalSibshipListView}
        Dim ExcludedName() As String = {"fathers", "mothers", "paternal sibs", "maternal sibs"}
        ' Each excluded list writes its count line, then rows that carry their own count of IDs.
        For k As Integer = 0 To 3
            Setting(Excluded(k).Items.Count.ToString, "Number of offspring with excluded " & ExcludedName(k))
            AppendRows(Dat, ListRows(Excluded(k), True))
        Next
        System.IO.File.WriteAllText(ProjectPath & "\Colony2.dat", Dat.ToString)
        ' Set just before Close, so FormClosing lets the form close without asking. An earlier
        ' write failure throws before this line, leaving it False.
        DataSaved = True
        Form1.OpenProject(ProjectPath)
        Me.Close()
    End Sub

    ''' <summary>The non-empty lines of a project file after its first Skip lines, separators made spaces.</summary>
    Private Function DataRows(ByVal FileName As String, Optional ByVal Skip As Integer = 1) As String()
        Dim Rows As New Collections.Generic.List(Of String)
        For Each Line As String In System.IO.File.ReadAllLines(ProjectPath & "\" & FileName)
            ' Separators become single spaces. Example: "a,b\tc" becomes "a b c", and a line of
            ' separators alone becomes empty and is dropped.
            Line = String.Join(" ", Line.Split({" "c, ","c, vbTab(0)}, StringSplitOptions.RemoveEmptyEntries))
            If Line.Length > 0 Then Rows.Add(Line)
        Next
        ' Skip is capped at the row count, so a file shorter than Skip gives an empty array
        ' instead of a GetRange error.
        Return Rows.GetRange(Math.Min(Skip, Rows.Count), Rows.Count - Math.Min(Skip, Rows.Count)).ToArray
    End Function

    ''' <summary>The rows of a list; with Counted, the number of IDs after the first is put before them.</summary>
    Private Function ListRows(ByVal List As ListView, ByVal Counted As Boolean) As String()
        ' An empty list gives a zero-length array.
        Dim Rows(List.Items.Count - 1) As String
        For i As Integer = 0 To List.Items.Count - 1
            Dim IDs As New Collections.Generic.List(Of String)
            For Each Cell As ListViewItem.ListViewSubItem In List.Items(i).SubItems
                IDs.Add(Cell.Text)
            Next
            ' The ID count goes in after the first ID. Example: "O3 F1 F4" becomes "O3 2 F1 F4".
            ' Each item has at least its own text, so index 1 is valid.
            If Counted Then IDs.Insert(1, (IDs.Count - 1).ToString)
            Rows(i) = String.Join(" ", IDs)
        Next
        Return Rows
    End Function

    ''' <summary>
    ''' Adds each row as its own line, in order. An empty array adds nothing.
    ''' </summary>
    Private Sub AppendRows(ByVal Dat As System.Text.StringBuilder, ByVal Rows() As String)
        For Each Row As String In Rows
            Dat.AppendLine(Row)
        Next
    End Sub
#End Region

End Class
