''' <summary>A fresh copy of the test project data/Proj, opened through File > Open Project.</summary>
Module Project
    Public ReadOnly Property Main As Form1
        Get
            Return Colony.My.MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>A new empty folder of the name given, in a folder of its own under the temp folder.</summary>
    Public Function NewFolder(name As String) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "colony-" & Guid.NewGuid().ToString("N"), name)
        IO.Directory.CreateDirectory(path)
        Return path
    End Function

    Public Function Copy() As String
        Dim path = NewFolder("Proj")
        For Each f In IO.Directory.GetFiles(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Project).Assembly.Location), "data", "Proj"))
            IO.File.Copy(f, IO.Path.Combine(path, IO.Path.GetFileName(f)))
        Next
        Return path
    End Function

    ''' <summary>Closes any open project and the windows left from other tests.</summary>
    Public Sub CloseAll()
        Main.Show()
        If MyModule.ProjectSelected Then Main.CloseProjectToolStripMenuItem.PerformClick()
        For Each child In Main.MdiChildren
            UI.Answer(DialogResult.Yes)
            child.Close()
            UI.Reset()
        Next
    End Sub

    ''' <summary>
    ''' Closes any open project, then runs File > New Project on a new folder of the name given: kind
    ''' Yes (empirical) opens the wizard, No (simulated) the simulation form. Gives the folder.
    ''' </summary>
    Public Function NewProject(name As String, kind As DialogResult) As String
        CloseAll()
        Dim path = NewFolder(name)
        Main.FolderBrowserDialog1.SelectedPath = path
        UI.Answer(kind)
        UI.Answer(DialogResult.OK)
        Main.NewProjectToolStripMenuItem.PerformClick()
        UI.Reset()
        Return path
    End Function

    ''' <summary>Closes any open project, then opens a copy of the test project and gives its folder.</summary>
    Public Function Open() As String
        Dim path = Copy()
        CloseAll()
        Main.FolderBrowserDialog1.SelectedPath = path
        UI.Answer(DialogResult.OK)
        Main.OpenProjectToolStripMenuItem.PerformClick()
        UI.Seen.Clear()
        Return path
    End Function
End Module
