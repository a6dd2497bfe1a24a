''' <summary>
''' Calls Form1.CheckFileExist directly against a temporary folder of small files, each holding "ID"
''' and a line feed. It checks the path left in MyModule.ListViewFileName for a plain file, a single
''' replicate file, a choice between two replicates and a missing file.
''' </summary>
Public Class ViewerTests
    Private Shared Function Folder(ParamArray files() As String) As String
        Dim path = IO.Path.Combine(IO.Path.GetTempPath(), "colony-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(path)
        For Each f In files
            IO.File.WriteAllText(IO.Path.Combine(path, f), "ID" & vbLf)
        Next
        Return path
    End Function

    <Fact>
    Public Sub CheckFileExistFindsTheFileItsReplicateOrNamesTheMissingOne()
        UI.Run(Sub()
                   Dim main = Colony.My.MyProject.Forms.Form1
                   MyModule.ProjectPath = Folder("Offspring.txt", "Only_1.txt", "Two_1.txt", "Two_2.txt")
                   main.CheckFileExist("\Offspring", ".txt")
                   Assert.Equal(MyModule.ProjectPath & "\Offspring.txt", MyModule.ListViewFileName)
                   main.CheckFileExist("Only", ".txt")
                   Assert.Equal(MyModule.ProjectPath & "\Only_1.txt", MyModule.ListViewFileName)
                   ' Two answers are queued: 3 names no existing replicate, and 2 names Two_2.txt,
                   ' so exactly two prompts are seen.
                   UI.Type("3")
                   UI.Type("2")
                   main.CheckFileExist("Two", ".txt")
                   Assert.Equal(MyModule.ProjectPath & "\Two_2.txt", MyModule.ListViewFileName)
                   Assert.Equal(2, UI.Seen.Count)
                   main.CheckFileExist("Missing", ".txt")
                   Assert.Equal("", MyModule.ListViewFileName)
                   Assert.Contains("Missing.txt does not exist", UI.Seen.Last())
               End Sub)
    End Sub
End Class
