''' <summary>
''' Drives the main Colony window inside UI.Run and checks its title and menu states as a project is
''' opened, refused, closed or created. Project and Wizard helpers give each test its folder.
''' UI.Answer sets the reply to a dialog before the click that shows it, and the last entry of
''' UI.Seen is read for the message that followed. Project.Open is expected to leave a project named
''' Proj with 4 offspring and 2 loci loaded.
''' </summary>
Public Class MainWindowTests
    <Fact>
    Public Sub MainFormStartsWithItsMenus()
        UI.Run(Sub()
                   Main.Show()
                   ' Only the first six characters are compared, so anything after "Colony" in the
                   ' title does not matter here.
                   Assert.Equal("Colony", Main.Text.Substring(0, 6))
                   ' Hidden items are left out and the & of access keys is removed, so the list is
                   ' the captions as the user sees them, in order.
                   Dim menus = Main.MenuStrip1.Items.Cast(Of ToolStripItem)().Where(Function(m) m.Visible).Select(Function(m) m.Text.Replace("&", ""))
                   Assert.Equal({"File", "Run", "View Data", "View Results", "Help"}, menus)
               End Sub)
    End Sub

    <Fact>
    Public Sub OpenProjectReadsItsCountsAndEnablesItsViews()
        UI.Run(Sub()
                   Project.Open()
                   Assert.Equal("Colony (Project: Proj)", Main.Text)
                   Assert.Equal(4, MyModule.NumOffspring)
                   Assert.Equal(2, MyModule.NumLoci)
                   Assert.Equal({3, 2}, MyModule.NumCandidate)
                   Assert.Equal({1, 2}, MyModule.NumKnownSibship)
                   Assert.Equal({1, 1}, MyModule.NumExcParentage)
                   Assert.Equal({1, 1}, MyModule.NumExcSibship)
                   Assert.False(Main.OpenProjectToolStripMenuItem.Enabled)
                   Assert.True(Main.CloseProjectToolStripMenuItem.Enabled)
                   Assert.True(Main.StartRunningToolStripMenuItem.Enabled)
                   Assert.True(Main.SelfingToolStripMenuItem.Enabled)
                   Assert.True(Main.HalfSibshipToolStripMenuItem.Enabled)
                   Assert.True(Main.SubStructureMenuItem.Enabled)
                   Assert.True(Main.ParametersToolStripMenuItem.Enabled)
                   Assert.False(Main.AlleleFrequencyToolStripMenuItem.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub AFolderWithoutInputIsNotOpened()
        UI.Run(Sub()
                   Project.CloseAll()
                   Dim path = Project.Copy()
                   ' Copy gives a fresh project folder; deleting its Colony2.dat leaves a folder
                   ' that opening must refuse.
                   IO.File.Delete(IO.Path.Combine(path, "Colony2.dat"))
                   Main.FolderBrowserDialog1.SelectedPath = path
                   ' The reply is set before the click, since the folder dialog is shown during
                   ' PerformClick and returns the SelectedPath set above.
                   UI.Answer(DialogResult.OK)
                   Main.OpenProjectToolStripMenuItem.PerformClick()
                   Assert.Contains("Colony2.dat", UI.Seen.Last())
                   Assert.False(MyModule.ProjectSelected)
                   ' The title stays the bare "Colony", with no "(Project: ...)" part, because
                   ' nothing was opened.
                   Assert.Equal("Colony", Main.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub CloseProjectReturnsTheTitleAndMenus()
        UI.Run(Sub()
                   Project.Open()
                   ' A data window is opened first, so the empty MdiChildren below shows that
                   ' closing the project also closes its windows.
                   Main.OffspringGenotypeToolStripMenuItem.PerformClick()
                   Main.CloseProjectToolStripMenuItem.PerformClick()
                   Assert.Equal("Colony", Main.Text)
                   Assert.Empty(Main.MdiChildren)
                   Assert.True(Main.OpenProjectToolStripMenuItem.Enabled)
                   Assert.False(Main.ViewDataToolStripMenuItem.Enabled)
                   Assert.False(Main.RunToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub NewProjectOpensTheWizardOrTheSimulationFormInTheFolderChosen()
        UI.Run(Sub()
                   Dim path = Wizard.Open()
                   Assert.Same(Main, Wizard.Form.MdiParent)
                   Assert.Equal(path, MyModule.ProjectPath)
                   Assert.Equal("NewProj", MyModule.ProjectName)
                   Wizard.Form.Close()
                   ' No and then OK answer the dialogs that the toolbar button leads to, and these
                   ' replies end in FormSimu rather than the wizard.
                   UI.Answer(DialogResult.No)
                   UI.Answer(DialogResult.OK)
                   Main.NewToolStripButton.PerformClick()
                   Assert.Same(Main, Colony.My.MyProject.Forms.FormSimu.MdiParent)
               End Sub)
    End Sub
End Class
