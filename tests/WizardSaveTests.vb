''' <summary>
''' Tests the empirical project wizard Form3. Pages are filled by typing a count, queuing a file
''' with Wizard.Pick, then clicking the page's load and check buttons. The tests then check either
''' the saved project as the main window reads it and the files written, or the refusal message and
''' page state for bad data or an unfinished page.
''' </summary>
Public Class WizardSaveTests
    ''' <summary>Fills the wizard's markers, offspring, male and female pages from good files.</summary>
    Private Shared Sub FillGenotypes()
        ' The count typed on each page matches the rows of its file: 4 offspring, 3 males and 2
        ' females. Each pick is queued before the load click because the load opens the file
        ' dialog.
        Dim w = Wizard.Form
        Wizard.LoadMarkers()
        w.TabControl1.SelectedTab = w.OffspringGenotypes
        w.OffGTypeTextBox.Text = "4"
        Wizard.Pick(Wizard.Offspring)
        w.OffGTypeRadioButtonLoad.PerformClick()
        w.OffGTypeRadioButtonCheck.PerformClick()
        w.TabControl1.SelectedTab = w.MaleGenotypes
        w.MaleGTypeTextBox.Text = "3"
        Wizard.Pick("ID L1a L1b L2a L2b", "M1 1 2 3 4", "M2 2 2 4 4", "M3 1 1 3 3")
        w.MaleGTypeRadioButtonLoad.PerformClick()
        w.MaleGTypeRadioButtonCheck.PerformClick()
        w.TabControl1.SelectedTab = w.FemaleGenotypes
        w.FemaleGTypeTextBox.Text = "2"
        Wizard.Pick("ID L1a L1b L2a L2b", "F1 1 2 3 3", "F2 2 1 4 3")
        w.FemaleGTypeRadioButtonLoad.PerformClick()
        w.FemaleGTypeRadioButtonCheck.PerformClick()
    End Sub

    <Fact>
    Public Sub ASavedWizardWritesAProjectThatOpensInTheMainWindow()
        UI.Run(Sub()
                   Dim path = Wizard.Open()
                   Dim w = Wizard.Form
                   ' These choices show up after the save as NumSex 1, AllowInbreeding 1 and
                   ' Monogamy {1, 0}.
                   w.Monoecious.Checked = True
                   w.RadioButtonInbreeding.Checked = True
                   w.MaleMonogamy.Checked = True
                   w.FemalePolygamy.Checked = True
                   FillGenotypes()
                   w.TabControl1.SelectedTab = w.KnownPaternalSibs
                   w.PaternityTextBox.Text = "1"
                   w.PaternityExcThreshold.Text = "0.5"
                   Wizard.Pick("OffspringID FatherID", "O1 M1")
                   w.LoadPaternity.PerformClick()
                   w.CheckPaternity.PerformClick()
                   w.TabControl1.SelectedTab = w.ExcludedMaternity
                   w.NumExcMaternityTextBox.Text = "1"
                   Wizard.Pick("OffspringID Excluded", "O4 F2 F1")
                   w.LoadExcMaternityRadioButton.PerformClick()
                   w.CheckExcMaternityRadioButton.PerformClick()
                   ' Every dialog seen so far must be a file Open dialog, so no page raised a
                   ' message while loading or checking.
                   Assert.All(UI.Seen, Sub(s) Assert.StartsWith("Open:", s))
                   w.TabControl1.SelectedTab = w.Save
                   w.SaveRadioButton.PerformClick()
                   Assert.True(w.IsDisposed)
                   Assert.Equal("Colony (Project: NewProj)", Main.Text)
                   Assert.Equal(4, MyModule.NumOffspring)
                   Assert.Equal(2, MyModule.NumLoci)
                   Assert.Equal(1, MyModule.NumSex)
                   Assert.Equal(1, MyModule.AllowInbreeding)
                   Assert.Equal({1, 0}, MyModule.Monogamy)
                   ' Candidates {3, 2} count the male and female files, known sibships {1, 0}
                   ' count the one paternity row, and excluded parentage {0, 1} counts the one
                   ' excluded maternity row.
                   Assert.Equal({3, 2}, MyModule.NumCandidate)
                   Assert.Equal({1, 0}, MyModule.NumKnownSibship)
                   Assert.Equal({0, 1}, MyModule.NumExcParentage)
                   Dim dat = IO.File.ReadAllLines(IO.Path.Combine(path, "Colony2.dat"))
                   Assert.StartsWith("0 ", dat(8))
                   ' The excluded maternity row O4 F2 F1 is written with its count after the
                   ' offspring ID, as O4 2 F2 F1.
                   Assert.Contains(dat, Function(l) l = "O4 2 F2 F1")
                   Assert.Contains("Species: Monoecious", IO.File.ReadAllText(IO.Path.Combine(path, "ProjectInformation.txt")))
                   Assert.True(Main.OffspringGenotypeToolStripMenuItem.Enabled)
                   Assert.True(Main.ParametersToolStripMenuItem.Enabled)
                   Assert.True(Main.StartRunningToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub AKnownFatherNotAmongTheMalesIsRefused()
        UI.Run(Sub()
                   Wizard.Open()
                   Dim w = Wizard.Form
                   FillGenotypes()
                   w.TabControl1.SelectedTab = w.KnownPaternalSibs
                   w.PaternityTextBox.Text = "2"
                   w.PaternityExcThreshold.Text = "0.5"
                   Wizard.Pick("OffspringID FatherID", "O1 M1", "O2 M9")
                   w.LoadPaternity.PerformClick()
                   w.CheckPaternity.PerformClick()
                   Assert.Contains("Row 2: male M9 of offspring O2 is not among the candidate males", UI.Seen.Last())
                   ' PageDone reads the wizard's non-public PageChecked array, so the refused
                   ' check leaves page 5 not done.
                   Assert.False(Wizard.PageDone(5))
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveWithTheOffspringPageNotDoneNamesItAndWritesNothing()
        UI.Run(Sub()
                   Dim path = Wizard.Open()
                   Dim w = Wizard.Form
                   Wizard.LoadMarkers()
                   w.TabControl1.SelectedTab = w.Save
                   w.SaveRadioButton.PerformClick()
                   Assert.Contains("The page Offspring Genotypes is not done", UI.Seen.Last())
                   Assert.Same(w.OffspringGenotypes, w.TabControl1.SelectedTab)
                   ' The save is refused and moves to the offspring page. Of all the project
                   ' files, only the one written by the marker load is in the folder.
                   Assert.Equal({"MarkerTypeErrorRate.txt"}, IO.Directory.GetFiles(path).Select(Function(f) IO.Path.GetFileName(f)))
               End Sub)
    End Sub
End Class
