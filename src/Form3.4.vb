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

End Class
