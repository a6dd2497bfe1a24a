''' <summary>A fresh copy of the test project data/Proj, opened through File > Open Project.</summary>
Module Project
    Public ReadOnly Property Main As Form1
        Get
            Return Colony.My.MyProject.Forms.Form1
        End Get
    End Property

    Public Function Copy() As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "colony-" & Guid.NewGuid().ToString("N"), "Proj")
        IO.Directory.CreateDirectory(path)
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
