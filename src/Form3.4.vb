Partial Public Class Form3
    Inherits System.Windows.Forms.Form

#Region "  Common  "
    Sub SetStatusStrip(ByVal MSG As String, ByVal Max As Integer)
        ToolStripStatusLabel4.Text = MSG
        ToolStripProgressBar4.Value = 0
        ToolStripProgressBar4.Maximum = Max
        StatusStrip4.Visible = True
        Cursor.Current = Cursors.WaitCursor
        Application.DoEvents()
    End Sub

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
        If Text.Length > 9 OrElse Not Integer.TryParse(Text, Globalization.NumberStyles.AllowLeadingSign, Nothing, Value) OrElse Value < Minimum Then Value = -1
    End Sub

    ''' <summary>The ID of marker Locus where the markers are loaded, else the locus number.</summary>
    Private Sub GetMarkerID(ByVal Locus As Integer, ByRef MarkerText As String)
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
        Index = Array.BinarySearch(SortedIDs, 0, LastIndex + 1, ID)
        If Index < 0 Then Index = -1
    End Sub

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
        CheckNumIndivInput(ErrorFlag, NumberBox, Kind.ToLower & " individuals", 1)
        If ErrorFlag <> 0 Then Exit Sub
        ErrorFlag = 1
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ListViewFileName = ProjectPath & "\" & Kind & "Genotype.txt"
        System.IO.File.WriteAllBytes(ListViewFileName, System.IO.File.ReadAllBytes(OpenFileDialog1.FileName))
        ClearListView(List)
        Dim intColumns, intRows As Integer
        SetStatusStrip("Loading " & Kind.ToLower & " genotypes", CInt(NumberBox.Text))
        LoadListViewFile(List, intColumns, intRows, True, MK)
        If intRows = 0 Then Exit Sub
        List.Columns.Add("ID", ListViewColumnWidth)
        For i As Integer = 1 To intColumns - 1
            List.Columns.Add(i.ToString, ListViewColumnWidth)
        Next
        SetStatusStrip("Loading " & Kind.ToLower & " genotypes", CInt(NumberBox.Text))
        LoadListViewFile(List, intColumns, intRows, False, MK)
        If intRows = 0 Then Exit Sub
        If intRows <> CInt(NumberBox.Text) Then
            MyErrorMsgBox("Number of " & Kind.ToLower & " individuals in the text box, " & NumberBox.Text & ", is not equal to the number (" & intRows.ToString & ") in the file " & OpenFileDialog1.FileName & "!")
            Exit Sub
        End If
        FileLabel.Text = System.IO.Path.GetFileName(OpenFileDialog1.FileName)
        FileLabel.Visible = True
        CheckButton.Enabled = True
        ErrorFlag = 0
    End Sub

    ''' <summary>
    ''' Candidate males of a haplodiploid species are haploid. A male list in two columns per locus
    ''' is cut to one where both alleles are equal (OKtoSave True); a male with two different
    ''' alleles at a locus is named in ErrorInfo and the list is left as it is.
    ''' </summary>
    Private Sub CandidateGenotypeRepair(ByVal List As ListView, ByRef ErrorInfo As String, ByRef OKtoSave As Boolean)
        ErrorInfo = ""
        OKtoSave = False
        Dim NumLoci As Integer
        If Not HaploDiploid.Checked OrElse Not Integer.TryParse(NumberOfMarker.Text, NumLoci) Then Exit Sub
        If List.Columns.Count <> 1 + 2 * NumLoci Then Exit Sub
        Dim k As Integer, MarkerText As String = ""
        For Each Item As ListViewItem In List.Items
            For k = 0 To NumLoci - 1
                If Item.SubItems(2 * k + 1).Text <> Item.SubItems(2 * k + 2).Text Then
                    GetMarkerID(k, MarkerText)
                    ErrorInfo = "Male " & Item.Text & " has two different alleles at locus " & (k + 1).ToString & ", " & MarkerText & ", but males of a haplodiploid species are haploid!" & vbNewLine & "Please check & correct genotype data and then reload."
                    Exit Sub
                End If
            Next
        Next
        For Each Item As ListViewItem In List.Items
            For k = NumLoci - 1 To 0 Step -1
                Item.SubItems.RemoveAt(2 * k + 2)
            Next
        Next
        For k = NumLoci To 1 Step -1
            List.Columns.RemoveAt(2 * k)
        Next
        For k = 1 To NumLoci
            List.Columns(k).Text = k.ToString
        Next
        OKtoSave = True
    End Sub

    ''' <summary>
    ''' Writes FileName afresh: a header of the column names, then the rows of List.
    ''' </summary>
    Private Sub SavingInput(ByVal FileName As String, ByVal List As ListView, ByRef ErrorInfo As String, ByVal Message As String)
        SetStatusStrip(Message, List.Items.Count)
        Dim Header As String = ""
        For Each Column As ColumnHeader In List.Columns
            Header = Header & Column.Text & " "
        Next
        Try
            System.IO.File.WriteAllText(FileName, Header & vbCrLf)
            AppendInput(FileName, List, ErrorInfo)
        Catch ex As Exception
            ErrorInfo = "Error saving " & FileName & "!" & vbCrLf & ex.Message
            MyErrorMsgBox(ErrorInfo)
        End Try
        nullStatusStrip("")
    End Sub
#End Region

#Region "  Wizard  "
    ''' <summary>True once Save Data has written the project.</summary>
    Private DataSaved As Boolean

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        TextBoxChangeRespond = True
        SetPageNotChecked(0, NumPages - 1, 1)
        For Each Button As RadioButton In {OffGTypeRadioButtonLoad, OffGTypeRadioButtonCheck, MaleGTypeRadioButtonLoad, MaleGTypeRadioButtonCheck, FemaleGTypeRadioButtonLoad, FemaleGTypeRadioButtonCheck}
            Button.Enabled = False
        Next
        AddHandler MaleGTypeTextBox.TextChanged, AddressOf MaleGTypeTextBox_TextChanged
        AddHandler MaleGTypeRadioButtonLoad.Click, AddressOf MaleGTypeRadioButtonLoad_Click
        AddHandler OffspringGenotypes.Enter, AddressOf OffspringGenotypes_Enter
        AddHandler OffspringGenotypes.SizeChanged, AddressOf TabPage1_SizeChanged
    End Sub

    Private Sub Form3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If DataSaved Then Exit Sub
        Dim DataLoaded As Boolean = False
        For Each Page As TabPage In TabControl1.TabPages
            For Each Item As Control In Page.Controls
                If TypeOf Item Is ListView AndAlso CType(Item, ListView).Items.Count > 0 Then DataLoaded = True
            Next
        Next
        If DataLoaded AndAlso MsgBox("The data loaded have not been saved!" & vbCrLf & "Close the wizard without saving?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Enquiry") = MsgBoxResult.No Then e.Cancel = True
    End Sub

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
        PageChecked(1) = False
        If Not Integer.TryParse(NumberOfMarker.Text, NumLoci) OrElse NumLoci < 1 Then
            MyErrorMsgBox("The number of loci must be a whole number above 0!")
            Exit Sub
        End If
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        MarkerFileName = OpenFileDialog1.FileName
        Dim Rows As New Collections.Generic.List(Of String())
        For Each Line As String In System.IO.File.ReadAllLines(MarkerFileName)
            If Line.Trim.Length > 0 Then Rows.Add(Line.Split({" "c, ","c, vbTab(0)}, StringSplitOptions.RemoveEmptyEntries))
        Next
        Dim RowName() As String = {"marker IDs", "marker types", "allelic dropout rates", "other error rates"}
        Dim ErrorMessage As String = ""
        Dim k, r As Integer
        ReDim MarkerID(NumLoci - 1), MarkerDom(NumLoci - 1), DropRate(NumLoci - 1), FalseRate(NumLoci - 1)
        If Rows.Count < 4 Then ErrorMessage = "The marker file must have a line each of " & String.Join(", ", RowName) & "!"
        For r = 0 To Math.Min(Rows.Count, 4) - 1
            If ErrorMessage = "" AndAlso Rows(r).Length <> NumLoci Then ErrorMessage = "The line of " & RowName(r) & " has " & Rows(r).Length.ToString & " values, but the number of loci is " & NumLoci.ToString & "!"
        Next
        For k = 0 To NumLoci - 1
            If ErrorMessage <> "" Then Exit For
            MarkerID(k) = Rows(0)(k)
            If Rows(1)(k) <> "0" AndAlso Rows(1)(k) <> "1" Then
                ErrorMessage = "The type of marker " & MarkerID(k) & " is " & Rows(1)(k) & ", but it must be 0 (codominant) or 1 (dominant)!"
                Exit For
            End If
            MarkerDom(k) = CByte(Rows(1)(k))
            For r = 2 To 3
                Dim Rate As Single
                If Not Single.TryParse(Rows(r)(k), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Rate) OrElse Rate < 0 OrElse Rate > 1 Then
                    ErrorMessage = "The " & RowName(r).TrimEnd("s"c) & " of marker " & MarkerID(k) & " is " & Rows(r)(k) & ", but it must be from 0 to 1!"
                    Exit For
                End If
                If r = 2 Then DropRate(k) = Rate Else FalseRate(k) = Rate
            Next
        Next
        ClearListView(MarkerTypeListView)
        If ErrorMessage <> "" Then
            MyErrorMsgBox(ErrorMessage)
            Exit Sub
        End If
        SameMarkerType = If(Array.TrueForAll(MarkerDom, Function(t) t = 0), CByte(0), If(Array.TrueForAll(MarkerDom, Function(t) t = 1), CByte(1), CByte(2)))
        ListViewFileName = ProjectPath & "\MarkerTypeErrorRate.txt"
        System.IO.File.WriteAllBytes(ListViewFileName, System.IO.File.ReadAllBytes(MarkerFileName))
        Dim intColumns, intRows As Integer
        LoadListViewFile(MarkerTypeListView, intColumns, intRows, False, 0)
        PageChecked(1) = True
    End Sub

    ''' <summary>
    ''' Loads the known allele frequencies: a header line, then per locus a line of its alleles and a
    ''' line of their frequencies.
    ''' </summary>
    Private Sub KnownAlleleFrequencyLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KnownAlleleFrequencyLoad.Click
        If Not AlleleFrequencyKnown.Checked Then
            MyErrorMsgBox("Choose Known allele frequency first!")
            Exit Sub
        End If
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        ListViewFileName = ProjectPath & "\AlleleFrequency.txt"
        System.IO.File.WriteAllBytes(ListViewFileName, System.IO.File.ReadAllBytes(OpenFileDialog1.FileName))
        ClearListView(AlleleFrequencyListView)
        Dim intColumns, intRows As Integer
        SetStatusStrip("Loading allele frequency data", 2 * CInt(Val(NumberOfMarker.Text)))
        LoadListViewFile(AlleleFrequencyListView, intColumns, intRows, False, 0)
        If intRows > 0 AndAlso intRows <> 2 * CInt(Val(NumberOfMarker.Text)) Then MyErrorMsgBox("The allele frequency file has " & intRows.ToString & " lines after its header, but 2 are needed for each of the " & NumberOfMarker.Text & " loci!")
    End Sub
#End Region

#Region "  Pages: Genotypes  "
    Private Sub OffGTypeTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OffGTypeTextBox.TextChanged
        Dim ErrorFlag As Integer
        CheckNumIndivInput(ErrorFlag, OffGTypeTextBox, "offspring", 1)
        OffGTypeRadioButtonLoad.Enabled = (ErrorFlag = 0)
        OffGTypeRadioButtonCheck.Enabled = (ErrorFlag = 0)
        PageChecked(2) = False
    End Sub

    Private Sub OffGTypeRadioButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OffGTypeRadioButtonLoad.Click
        Dim ErrorFlag As Integer
        PageChecked(2) = False
        LoadGenotypeToListView(ErrorFlag, OffGTypeListView, OffGTypeTextBox, OffGTypeLabel, OffGTypeRadioButtonLoad, OffGTypeRadioButtonCheck, 1, "Offspring")
        If ErrorFlag = 0 Then OffGtypeFileName = ProjectPath & "\OffspringGenotype.txt"
    End Sub

    ''' <summary>
    ''' Checks a page's genotypes against the markers, which must be loaded first; the page is done
    ''' when they pass.
    ''' </summary>
    Private Sub CheckGenotypePage(ByVal Page As Integer, ByVal NumberBox As TextBox, ByVal List As ListView, ByVal IndivType As String, ByVal MinimumNum As Integer)
        PageChecked(Page) = False
        If Not PageChecked(1) Then
            MyErrorMsgBox("Load the marker types and error rates (page Markers) first!")
            Exit Sub
        End If
        Dim intColumns, intRows As Integer, ErrorMessage As String = ""
        CheckGenotypeData(intColumns, intRows, NumberBox, List, IndivType, ErrorMessage, MinimumNum)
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

        If Monoecious.Checked Then PageChecked(3) = False

        Dim CandidateNumber As Integer = 0

        If ErrorFlag = 0 Then
            CandidateNumber = CInt(FemaleGTypeTextBox.Text)
            If CandidateNumber > 0 Then
                FemaleGTypeRadioButtonLoad.Enabled = True
                FemaleGTypeRadioButtonCheck.Enabled = True
                If Not (NumExcMaternityTextBox.Enabled) Then
                    ClearListView(ExcMaternityListView)
                    NumExcMaternityTextBox.Enabled = True
                End If
                SetPageNotChecked(4, 8, 2)
            Else
                If FemaleGTypeListView IsNot Nothing Then ClearListView(FemaleGTypeListView)
                PageChecked(4) = True
                PageChecked(6) = False
                PageChecked(8) = True
                ClearListView(ExcMaternityListView)
                LoadExcMaternityRadioButton.Enabled = False
                CheckExcMaternityRadioButton.Enabled = False
                TextBoxChangeRespond = False
                NumExcMaternityTextBox.Text = ""
                MaternityTextBox.Text = ""
                TextBoxChangeRespond = True
                NumExcMaternityTextBox.Enabled = False
            End If
            FemaleGTypeRadioButtonLoad.Visible = (CandidateNumber > 0)
            FemaleGTypeRadioButtonCheck.Visible = (CandidateNumber > 0)
            FemaleGTypeRadioButtonCheck.Checked = (CandidateNumber <= 0)
            MotherInCndProb.Visible = (CandidateNumber > 0)
            MotherInCndProbLabel.Visible = (CandidateNumber > 0)
        End If
    End Sub

    Private Sub FemaleGTypeRadioButtonLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FemaleGTypeRadioButtonLoad.Click
        Dim ErrorFlag As Integer
        LoadGenotypeToListView(ErrorFlag, FemaleGTypeListView, FemaleGTypeTextBox, FemaleGtypeLabel, FemaleGTypeRadioButtonLoad, FemaleGTypeRadioButtonCheck, 0, "Female")
        If ErrorFlag <> 0 Then Exit Sub
        FemaleGtypeFileName = ProjectPath & "\FemaleGenotype.txt"
        If Monoecious.Checked Then PageChecked(3) = False
        SetPageNotChecked(4, 8, 2)
    End Sub
#End Region

End Class
