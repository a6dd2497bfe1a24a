Imports System.Reflection

''' <summary>The wizard opened through File > New Project (empirical) on a new folder.</summary>
Module Wizard
    Public ReadOnly Property Form As Form3
        Get
            Return Colony.My.MyProject.Forms.Form3
        End Get
    End Property

    Public Function Open() As String
        Return Project.NewProject("NewProj", DialogResult.Yes)
    End Function

    ''' <summary>Writes a file of the lines given outside the project and picks it in the next file dialog.</summary>
    Public Sub Pick(ParamArray lines() As String)
        UI.Open(Write(lines))
    End Sub

    Public Function Write(ParamArray lines() As String) As String
        Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "colony-" & Guid.NewGuid().ToString("N") & ".txt")
        IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    Public Function PageDone(page As Integer) As Boolean
        Return CType(GetType(Form3).GetField("PageChecked", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Form), Boolean())(page)
    End Function

    ''' <summary>Loads a marker file of two codominant loci, or of the types given.</summary>
    Public Sub LoadMarkers(Optional types As String = "0 0")
        Form.TabControl1.SelectedTab = Form.Markers
        Form.NumberOfMarker.Text = "2"
        Pick("MK1 MK2", types, "0.01 0.01", "0.02 0.02")
        Form.LoadMarkerTypes.PerformClick()
    End Sub

    Public ReadOnly Offspring As String() = {"ID L1a L1b L2a L2b", "O1 1 2 3 4", "O2 1 2 3 3", "O3 2 2 4 4", "O4 1 1 3 4"}
End Module
