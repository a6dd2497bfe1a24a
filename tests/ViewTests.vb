''' <summary>
''' Tests the main window's items that show project files: the shared table window Form5, the
''' read-only parameters text, a column-limited view of wide tables, and the sub-structure
''' probability window. Each test first opens a fresh copy of the test project. Wide tables ask
''' through input boxes, which are answered in order with UI.Type before the menu click.
''' </summary>
Public Class ViewTests
    ''' <summary>
    ''' Is a function rather than a stored field, so each call reads Form5's current default
    ''' instance.
    ''' </summary>
    Private Shared Function Grid() As DataGridView
        Return Colony.My.MyProject.Forms.Form5.DataGridView1
    End Function

    <Fact>
    Public Sub DataAndResultViewsShowTheirFileInTheTableWindow()
        UI.Run(Sub()
                   Project.Open()
                   Main.OffspringGenotypeToolStripMenuItem.PerformClick()
                   Assert.Equal("Offspring Genotype Data (File=OffspringGenotype.txt)", Colony.My.MyProject.Forms.Form5.Text)
                   Assert.Equal(5, Grid().ColumnCount)
                   Assert.Equal(4, Grid().RowCount)
                   Assert.Equal("O3", Grid().Rows(2).Cells(0).Value)
                   ' The same table window is reused: its title switches to the result file, its
                   ' columns take the header's names, and they sort automatically.
                   Main.PaternityToolStripMenuItem.PerformClick()
                   Assert.Equal("Paternity (File=Proj.Paternity)", Colony.My.MyProject.Forms.Form5.Text)
                   Assert.Equal({"OffspringID", "InferredDad1", "ProbDad1"}, Grid().Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Name))
                   Assert.Equal(4, Grid().RowCount)
                   Assert.Equal(DataGridViewColumnSortMode.Automatic, Grid().Columns(0).SortMode)
                   ' UI.Seen also gathers exceptions that reach the message loop, so an empty list
                   ' means neither a prompt nor an unhandled error occurred.
                   Assert.Empty(UI.Seen)
               End Sub)
    End Sub

    <Fact>
    Public Sub AnalysisParametersShowProjectInformationReadOnly()
        UI.Run(Sub()
                   Dim path = Project.Open()
                   Main.ParametersToolStripMenuItem.PerformClick()
                   Dim text = Colony.My.MyProject.Forms.Form10.TextBox1
                   Assert.Equal(IO.File.ReadAllText(IO.Path.Combine(path, "ProjectInformation.txt")), text.Text)
                   Assert.True(text.ReadOnly)
               End Sub)
    End Sub

    <Fact>
    Public Sub ATableOver200ColumnsShows200FromTheFirstColumnAsked()
        UI.Run(Sub()
                   Dim path = Project.Open()
                   Dim names = Enumerable.Range(1, 250).Select(Function(i) "C" & i)
                   ' Its row is spaced by two blanks and followed by a blank line.
                   IO.File.WriteAllLines(IO.Path.Combine(path, "ExcludedPaternalSibs.txt"), {String.Join(" ", names), String.Join("  ", names.Select(Function(n) n.ToLower)), ""})
                   ' Queues N for the first input box and 51 for the second.
                   UI.Type("N")
                   UI.Type("51")
                   Main.ExcPaternalSibToolStripMenuItem.PerformClick()
                   ' Starting at column 51 of 250 leaves 250 − 51 + 1 = 200 columns, so cell 199
                   ' is the last one, c250. The header's single spaces and the data row's double
                   ' spaces must both split into the same columns, and the trailing blank line
                   ' must add no row.
                   Assert.Equal(200, Grid().ColumnCount)
                   Assert.Equal("C51", Grid().Columns(0).Name)
                   Assert.Equal("c51", Grid().Rows(0).Cells(0).Value)
                   Assert.Equal("c250", Grid().Rows(0).Cells(199).Value)
                   ' A genotype table shows the two columns of each locus from the first locus asked.
                   Dim loci = Enumerable.Range(1, 101)
                   ' Writes 101 loci of two columns each; every value is the locus number, then
                   ' that number plus 1000.
                   IO.File.WriteAllLines(IO.Path.Combine(path, "OffspringGenotype.txt"), {"ID " & String.Join(" ", loci.Select(Function(l) "a" & l & " b" & l)), "O1  " & String.Join("  ", loci.Select(Function(l) l & "  " & (l + 1000))), ""})
                   UI.Type("N")
                   UI.Type("2")
                   Main.OffspringGenotypeToolStripMenuItem.PerformClick()
                   ' Answering 2 starts at locus 2, and only the ID column and locus 2's pair
                   ' appear, holding 2 and 1002.
                   Assert.Equal({"ID", "a2", "b2"}, Grid().Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.Name))
                   Assert.Equal({"O1", "2", "1002"}, Grid().Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) CStr(c.Value)))
               End Sub)
    End Sub

    <Fact>
    Public Sub SubStructureProbabilitiesFollowTheArchive()
        UI.Run(Sub()
                   Project.Open()
                   Main.SubStructureMenuItem.PerformClick()
                   Dim window = Colony.My.MyProject.Forms.ProbSubStructure
                   Assert.Equal({"O1", "O2", "O3", "O4"}, window.OffspringListBox.Items.Cast(Of String)())
                   window.OffspringListBox.SetSelected(0, True)
                   window.ComputeButton.PerformClick()
                   Assert.Contains("at least 2 offspring", UI.Seen.Last())
                   window.OffspringListBox.SetSelected(1, True)
                   window.ComputeButton.PerformClick()
                   ' Configs 1 to 3 have log likelihoods -10, -11 and -12: O1 and O2 are full sibs of
                   ' M1 and F1, half sibs by M1, and full sibs of M2 and F1.
                   Dim total = 1 + Math.Exp(-1) + Math.Exp(-2)
                   ' In configs 1 and 2, O1 and O4 are half sibs by F1 with the same named parents but
                   ' O4's father: two sub-structures.
                   window.OffspringListBox.SetSelected(1, False)
                   ' With O1 and O4 selected, the probabilities are exp(0), exp(-1) and exp(-2)
                   ' over their total of about 1.503, which is each log likelihood less the best
                   ' one, −10. That gives about 0.665, 0.245 and 0.090. ToString uses the current
                   ' culture on both sides of the comparison.
                   window.OffspringListBox.SetSelected(3, True)
                   window.ComputeButton.PerformClick()
                   Dim report = window.TextBox1.Text
                   Assert.Contains("O4".PadRight(30) & "M3".PadRight(30) & "F1", report)
                   Assert.Contains("Prob of SubStructure (1) = " & (1 / total).ToString, report)
                   Assert.Contains("Prob of SubStructure (2) = " & (Math.Exp(-1) / total).ToString, report)
                   Assert.Contains("Prob of SubStructure (3) = " & (Math.Exp(-2) / total).ToString, report)
                   Assert.Contains("O2".PadRight(30) & "M1".PadRight(30) & "F2", report)
                   ' Cancel at the name box saves beside a report already in the folder.
                   Dim saved = IO.Path.Combine(MyModule.ProjectPath, "Proj.ProbSubStructure")
                   IO.File.WriteAllText(saved, "old report")
                   ' Reset clears the earlier prompts so that Seen(0) is the save question. Yes
                   ' answers it, and Cancel answers the second dialog, which is the only other one
                   ' seen.
                   UI.Reset()
                   UI.Answer(DialogResult.Yes)
                   UI.Answer(DialogResult.Cancel)
                   window.Close()
                   Assert.Contains("Save changes?", UI.Seen(0))
                   Assert.Equal(2, UI.Seen.Count)
                   Assert.Equal("old report", IO.File.ReadAllText(saved))
                   Assert.Equal(report, IO.File.ReadAllText(saved & "0"))
               End Sub)
    End Sub
End Class
