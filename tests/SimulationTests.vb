''' <summary>
''' Tests the simulation settings form opened through File &gt; New Project with the simulated
''' choice. Each test sets combo boxes and numeric boxes directly, then checks which controls become
''' enabled, how a tab change is validated, how a mating matrix file loads, and what Save Data
''' writes and opens. Prompts are answered from the UI module's queue and read back through UI.Seen.
''' </summary>
Public Class SimulationTests
    ''' <summary>
    ''' Reads the My.Forms default instance, which is the same form that the New Project menu item
    ''' showed.
    ''' </summary>
    Private Shared ReadOnly Property Simu As FormSimu
        Get
            Return Colony.My.MyProject.Forms.FormSimu
        End Get
    End Property

    ''' <summary>Opens the simulation form through File > New Project (simulated) on a new folder.</summary>
    Private Shared Function Open() As String
        Return Project.NewProject("SimProj", DialogResult.No)
    End Function

    ''' <summary>
    ''' Gives each of the ten choice boxes its second entry, so that no choice is left unset before
    ''' Save Data; the missing-choice test then clears one of them.
    ''' </summary>
    Private Shared Sub ChooseAll()
        For Each box In {Simu.ComboBox1, Simu.ComboBox2, Simu.ComboBox3, Simu.ComboBox4, Simu.ComboBox5, Simu.ComboBox6, Simu.ComboBox7, Simu.ComboBox8, Simu.ComboBoxClone, Simu.ComboBoxScale}
            box.SelectedIndex = 1
        Next
    End Sub

    <Fact>
    Public Sub EachChoiceEnablesTheSettingsItMakesMeaningful()
        UI.Run(Sub()
                   Open()
                   ' The second entry of ComboBox1 fixes NumericUpDown10 at 1 and locks it, while
                   ' leaving NumericUpDown9 editable.
                   Simu.ComboBox1.SelectedIndex = 1
                   Assert.Equal(1D, Simu.NumericUpDown10.Value)
                   Assert.False(Simu.NumericUpDown10.Enabled)
                   Assert.True(Simu.NumericUpDown9.Enabled)
                   Simu.ComboBox8.SelectedIndex = 0
                   Assert.False(Simu.NumericUpDown4.Enabled)
                   Assert.False(Simu.NumericUpDown3.Enabled)
                   ' With ComboBox3 at its third entry, the second entry of ComboBox2 enables
                   ' boxes 6 and 7. Going back to the first entry disables them and also resets
                   ' box 6 to 0, so the 0.5 typed earlier does not survive.
                   Simu.ComboBox3.SelectedIndex = 2
                   Simu.ComboBox2.SelectedIndex = 1
                   Assert.True(Simu.NumericUpDown6.Enabled)
                   Assert.True(Simu.NumericUpDown7.Enabled)
                   Simu.NumericUpDown6.Value = 0.5D
                   Simu.ComboBox2.SelectedIndex = 0
                   Assert.Equal(0D, Simu.NumericUpDown6.Value)
                   Assert.False(Simu.NumericUpDown6.Enabled)
                   Assert.False(Simu.NumericUpDown7.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ATabChangeWithSizesThatBreakTheMatingSystemReturnsToTheFirstTab()
        UI.Run(Sub()
                   Open()
                   Simu.ComboBox8.SelectedIndex = 1
                   Simu.ComboBox1.SelectedIndex = 0
                   ' With ComboBox8's second entry, the sizes 2 and 1 differ, so leaving the tab
                   ' is refused with exactly one message. The Visible checks confirm that the
                   ' shown page really went back, not only the SelectedTab property. Equal sizes
                   ' of 2 and 2 let the change through.
                   Simu.NumericUpDown4.Value = 2
                   Simu.NumericUpDown3.Value = 1
                   Simu.TabControl1.SelectedIndex = 1
                   Assert.Contains("sibship sizes must be the same", Assert.Single(UI.Seen))
                   Assert.Same(Simu.TabPage1, Simu.TabControl1.SelectedTab)
                   Assert.True(Simu.TabPage1.Visible)
                   Assert.False(Simu.TabPage2.Visible)
                   Simu.NumericUpDown3.Value = 2
                   Simu.TabControl1.SelectedIndex = 1
                   Assert.Same(Simu.TabPage2, Simu.TabControl1.SelectedTab)
                   Assert.True(Simu.TabPage2.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub AMatingMatrixLoadsAndABadOneLeavesTheGridAsItWas()
        UI.Run(Sub()
                   Open()
                   Simu.TabControl1.SelectedTab = Simu.TabPage2
                   ' The header names three females, and each row has a male name and then three
                   ' counts. This gives 2 rows and 4 grid columns (the name plus F1 to F3), and
                   ' sets NumericUpDown9 to the 2 rows and NumericUpDown10 to the 3 columns of
                   ' counts.
                   UI.Open(Wizard.Write("F1 F2 F3", "M1 2 0 1", "M2 0 3 0"))
                   Simu.LoadMatingStruct.PerformClick()
                   Assert.Equal(2, CType(Simu.DataGridView1.DataSource, DataTable).Rows.Count)
                   Assert.Equal(4, Simu.DataGridView1.ColumnCount)
                   Assert.Equal(2D, Simu.NumericUpDown9.Value)
                   Assert.Equal(3D, Simu.NumericUpDown10.Value)
                   UI.Open(Wizard.Write("F1 F2 F3", "M1 2 0 1", "M2 0 x 0"))
                   Simu.LoadMatingStruct.PerformClick()
                   ' The message names the bad value and its row, and the grid keeps the earlier
                   ' matrix, with M2 still in the second row.
                   Assert.Contains("value x of row 2 is not a number", UI.Seen.Last())
                   Assert.Equal(2, CType(Simu.DataGridView1.DataSource, DataTable).Rows.Count)
                   Assert.Equal("M2", Simu.DataGridView1.Rows(1).Cells(0).Value)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveDataWritesEachSettingAndOpensTheProject()
        UI.Run(Sub()
                   Dim path = Open()
                   ChooseAll()
                   Simu.NumericUpDownReplicate.Value = 3
                   Simu.NumericUpDown15.Value = 12
                   Simu.TabControl1.SelectedTab = Simu.TabPage4
                   Simu.Button2.PerformClick()
                   ' Each line of Input3.par starts with its value and ends with a "!" label. For
                   ' example, the 3 replicates give the first line "3 … ! Number of Replicates",
                   ' and NumericUpDown15's 12 gives the "# Loci" line; six lines of zero "Number
                   ' of rows" are expected.
                   Dim par = IO.File.ReadAllLines(IO.Path.Combine(path, "Input3.par"))
                   Assert.StartsWith("3 ", par(0))
                   Assert.EndsWith("! Number of Replicates", par(0))
                   Assert.Contains(par, Function(l) l.StartsWith("1 ") AndAlso l.EndsWith("! Mating System - I"))
                   Assert.Contains(par, Function(l) l.StartsWith("12 ") AndAlso l.EndsWith("! # Loci"))
                   Assert.Equal(6, par.Count(Function(l) l.StartsWith("0 ") AndAlso l.Contains("Number of rows")))
                   ' After writing, the project is opened in the main window: it is selected,
                   ' NumRepeat is 3, and the title carries the folder name SimProj.
                   Assert.True(MyModule.ProjectSelected)
                   Assert.Equal(3, MyModule.NumRepeat)
                   Assert.Equal("Colony (Project: SimProj)", Main.Text)
                   Assert.True(Main.SimulationInputDataToolStripMenuItem.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub SaveDataWithAChoiceMissingNamesItAndWritesNothing()
        UI.Run(Sub()
                   Dim path = Open()
                   ChooseAll()
                   ' Clearing the Length of Run choice makes Save Data name it, go back to the
                   ' first tab, write no file and leave no project selected.
                   Simu.ComboBox4.SelectedIndex = -1
                   Simu.TabControl1.SelectedTab = Simu.TabPage4
                   Simu.Button2.PerformClick()
                   Assert.Contains("Choose the Length of Run", UI.Seen.Last())
                   Assert.Same(Simu.TabPage1, Simu.TabControl1.SelectedTab)
                   Assert.Empty(IO.Directory.GetFiles(path))
                   Assert.False(MyModule.ProjectSelected)
               End Sub)
    End Sub
End Class
