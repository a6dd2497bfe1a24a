''' <summary>
''' Checks printing of the table window. A preview must have as many pages as 151 lines (a header
''' plus 150 rows) need at the page's line count, and real printing must split the table the same
''' way and keep to a chosen page range. CountLines is added to PrintDocument1.PrintPage and records
''' LinesPerPage from the margins and a 10-point Courier New font, so the expected page counts
''' follow the printer's page size rather than a fixed number. The printing test reads its output
''' back as text, through pdftotext, from the PDF folder under the user profile.
''' </summary>
Public Class PrintTests
    ''' <summary>Opens the test project with a table of a header and 150 rows in the table window.</summary>
    Private Shared Sub ShowLongTable()
        Dim path = Project.Open()
        ' The header and the rows O1 X1 to O150 X150 make the 151 lines that the page counts below
        ' divide.
        IO.File.WriteAllLines(IO.Path.Combine(path, "ExcludedMaternalSibs.txt"), {"OffspringID Excluded"}.Concat(Enumerable.Range(1, 150).Select(Function(i) "O" & i & " X" & i)))
        Main.ExcMaternalSibToolStripMenuItem.PerformClick()
    End Sub

    ''' <summary>Lines of the table per page, as the page's margins and the print font give them.</summary>
    Private Shared LinesPerPage As Integer

    Private Shared Sub CountLines(sender As Object, e As Drawing.Printing.PrintPageEventArgs)
        Using font As New Drawing.Font("Courier New", 10)
            ' For example, a margin height of 900 with a font height of 16.6 floors to 54 lines,
            ' so 151 lines need Ceiling(151 / 54) = 3 pages.
            LinesPerPage = CInt(Math.Floor(e.MarginBounds.Height / font.GetHeight(e.Graphics)))
        End Using
    End Sub

    <Fact>
    Public Sub APreviewHasThePagesItsLineCountCallsFor()
        UI.Run(Sub()
                   ShowLongTable()
                   ' PreviewPrintController renders pages into memory instead of printing, so
                   ' GetPreviewPageInfo can count them; the original controller is put back
                   ' afterwards.
                   Dim preview As New Drawing.Printing.PreviewPrintController(), original = Main.PrintDocument1.PrintController
                   Main.PrintDocument1.PrintController = preview
                   AddHandler Main.PrintDocument1.PrintPage, AddressOf CountLines
                   UI.Answer(DialogResult.OK)
                   Main.PrintToolStripMenuItem1.PerformClick()
                   RemoveHandler Main.PrintDocument1.PrintPage, AddressOf CountLines
                   Main.PrintDocument1.PrintController = original
                   ' This makes sure the table spans more than one page, so the page count below
                   ' tests the split.
                   Assert.True(LinesPerPage < 151)
                   Assert.Equal(CInt(Math.Ceiling(151 / LinesPerPage)), preview.GetPreviewPageInfo().Length)
                   Dim shown As Form = Nothing
                   UI.Answer(Sub(f)
                                 shown = f
                                 f.Close()
                             End Sub)
                   Main.PrintToolStripMenuItem.PerformClick()
                   Assert.IsType(Of PrintPreviewDialog)(shown)
                   ' With Form5 closed there is no table left, so the next click must only report
                   ' that.
                   Colony.My.MyProject.Forms.Form5.Close()
                   Main.PrintToolStripMenuItem.PerformClick()
                   Assert.Contains("no table to print", UI.Seen.Last())
               End Sub)
    End Sub

    Private Shared Function PrintedPdf() As String()
        Dim folder = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim limit = DateTime.Now.AddSeconds(60)
        ' Polls every 200 ms for up to 60 seconds; if no PDF has come by then, Single below
        ' throws, and it also throws if more than one is there.
        Do Until IO.Directory.Exists(folder) AndAlso IO.Directory.GetFiles(folder, "*.pdf").Length > 0 OrElse DateTime.Now > limit
            Threading.Thread.Sleep(200)
        Loop
        Dim pdf = IO.Directory.GetFiles(folder, "*.pdf").Single()
        ' The extra half second lets the file be finished before pdftotext reads it.
        Threading.Thread.Sleep(500)
        Dim text = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True}).StandardOutput.ReadToEnd()
        IO.File.Delete(pdf)
        ' pdftotext ends each page with a form feed (character 12), so splitting on it and
        ' dropping blank parts gives one trimmed string per page.
        Return text.Split(ChrW(12)).Where(Function(p) p.Trim() <> "").Select(Function(p) p.Trim()).ToArray()
    End Function

    <Fact>
    Public Sub PrintGivesTheTableInColumnsAndOnlyThePagesChosen()
        UI.Run(Sub()
                   Dim folder = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
                   ' The folder is cleared first, so PrintedPdf finds only this test's file.
                   If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
                   ShowLongTable()
                   AddHandler Main.PrintDocument1.PrintPage, AddressOf CountLines
                   UI.Answer(DialogResult.OK)
                   Main.PrintToolStripMenuItem1.PerformClick()
                   Dim pages = PrintedPdf()
                   Assert.Equal(CInt(Math.Ceiling(151 / LinesPerPage)), pages.Length)
                   ' U+FB00 is allowed for "ff" because text extraction may return the ligature in
                   ' "Offspring".
                   Assert.Matches("^O(ff|\uFB00)springID +Excluded\r?\nO1 +X1\r?\n", pages(0))
                   UI.Answer(Sub(f)
                                 ' Inside the dialog callback the range is set to page 2 only,
                                 ' before OK closes the dialog.
                                 Main.PrintDialog1.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.SomePages
                                 Main.PrintDialog1.PrinterSettings.FromPage = 2
                                 Main.PrintDialog1.PrinterSettings.ToPage = 2
                                 f.DialogResult = DialogResult.OK
                             End Sub)
                   Main.PrintToolStripMenuItem1.PerformClick()
                   RemoveHandler Main.PrintDocument1.PrintPage, AddressOf CountLines
                   pages = PrintedPdf()
                   Assert.Equal(1, pages.Length)
                   ' Page 1 holds the header and rows 1 to LinesPerPage-1, so page 2 starts with
                   ' row LinesPerPage; with 54 lines a page, that row is "O54 X54".
                   Assert.StartsWith("O" & LinesPerPage & " ", pages(0))
               End Sub)
    End Sub
End Class
