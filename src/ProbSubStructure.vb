''' <summary>
''' Loads a list of offspring IDs and an archive of parentage configurations, each with a score,
''' then lets the user pick offspring and reports how probable each distinct parentage pattern among
''' them is. Load fills the list box and the shared fields ProbConfig, Prob0, Config and NumConfig.
''' ComputeButton_Click reads those fields and calls CheckConfig to decide whether two
''' configurations give the selection the same pattern. Results accumulate in TextBox1, and closing
''' the form offers to save that text. List box position n must be the same offspring as row n of
''' every configuration, because selected indices are used directly as Config indices.
''' </summary>
Public Class ProbSubStructure

    ''' <summary>
    ''' ProbConfig holds each configuration's weight, Prob0 the sum of the weights, Config(slot,
    ''' offspring, configuration) the father (slot 0) and mother (slot 1) IDs, and NumConfig the
    ''' last configuration index.
    ''' </summary>
    Private ProbConfig() As Double, Prob0 As Double, Config(,,) As String, NumConfig As Integer

    Private Sub ProbSubStructure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Form1.CheckFileExist("OffspringGenotype", ".txt")
        ' Stops before any setup when ListViewFileName is empty.
        If ListViewFileName.Length = 0 Then
            Return
        End If

        Me.MdiParent = Form1
        Me.Text = "Find the probability of a subStructure"

        Call LoadDataToListBox(ListViewFileName, OffspringListBox)
        Application.DoEvents()

        ' The archive is parsed into these locals, and the fields are only assigned after the
        ' whole file parses, so a failed read leaves the fields as they were.
        Dim ProbConfig() As Double, Config(,,) As String
        Dim fileName As String = ProjectPath & "\" & ProjectName
        ' The archive name reuses the part of the offspring file name from the first "_" up to
        ' ".txt", so "proj_run1.txt" gives ProjectName & "_run1.ConfigArchive".
        Dim idx As Integer = ListViewFileName.IndexOf("_")
        Dim idx2 As Integer = ListViewFileName.IndexOf(".txt")
        If idx >= 0 Then
            fileName &= ListViewFileName.Substring(idx, idx2 - idx) & ".ConfigArchive"
        Else
            fileName &= ".ConfigArchive"
        End If

        Dim sr As System.IO.StreamReader = Nothing
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim fs As New System.IO.FileStream(fileName, IO.FileMode.Open, IO.FileAccess.Read)
            sr = New System.IO.StreamReader(fs)

            NumConfig = -1
            Dim n1 As Integer, counter As Integer, maxcount As Integer, lineData As String
            ' The first line is a header and is discarded; the second line is the first
            ' configuration's score line.
            lineData = sr.ReadLine
            lineData = sr.ReadLine
            While IsNothing(lineData) = False
                NumConfig += 1
                ' ReDim Preserve can only grow the last dimension, which is why the configuration
                ' index is last in Config.
                ReDim Preserve ProbConfig(NumConfig), Config(1, NumOffspring, NumConfig)
                ' Turning the first "=" into a comma lets the score be taken as the last comma
                ' field, so a line such as "x = -120.5" yields -120.5.
                lineData = Replace(lineData, "=", ",", 1)
                Dim strSplit() As String = Split(Trim(lineData), ",")
                ProbConfig(NumConfig) = CDbl(strSplit(strSplit.Length - 1))
                ' Skips the line between the score line and the offspring rows.
                lineData = sr.ReadLine
                maxcount = NumOffspring - 1
                For n1 = 0 To maxcount
                    lineData = sr.ReadLine
                    ' Comma rows give father and mother in fields 1 and 2. Other rows are fixed
                    ' width: characters 22 to 63 hold the father as the first token and the mother
                    ' as the next non-empty token, because runs of spaces split into empty tokens.
                    If InStr(lineData, ",", CompareMethod.Text) <> 0 Then
                        Dim subStrSplit() As String = Split(lineData, ",")
                        Config(0, n1, NumConfig) = subStrSplit(1)
                        Config(1, n1, NumConfig) = subStrSplit(2)
                    Else
                        lineData = Trim(Mid(lineData, 22, 42))
                        Dim subStrSplit() As String = Split(lineData, " ")
                        Config(0, n1, NumConfig) = subStrSplit(0)
                        Dim maxcount2 As Integer = lineData.Length
                        For m1 As Integer = 1 To maxcount2
                            If subStrSplit(m1).Trim.Length > 0 Then
                                Config(1, n1, NumConfig) = subStrSplit(m1)
                                Exit For
                            End If
                        Next
                    End If
                Next n1
                ' Reads the next configuration's score line, or Nothing at the end of the file,
                ' which ends the loop.
                lineData = sr.ReadLine
            End While
            sr.Close()
            Prob0 = 0.0#
            ' Scores become weights relative to the first configuration, which keeps ratios
            ' unchanged. Scores -10 and -11 give 1 and 0.368, so Prob0 is 1.368, and after
            ' division the probabilities are 0.731 and 0.269.
            Dim minProb As Double = ProbConfig(0)
            For counter = 0 To NumConfig
                ProbConfig(counter) = Math.Exp(ProbConfig(counter) - minProb)
                Prob0 += ProbConfig(counter)
            Next
            Me.ProbConfig = ProbConfig
            Me.Config = Config

            Cursor.Current = Cursors.Default

        Catch ex As Exception
            ' Any read or parse error closes the form, since the computation cannot run without
            ' the arrays.
            If sr IsNot Nothing Then sr.Close()
            MsgBox("Error in loading file " & ProjectName & ".ConfigArchive! Please try again.", MsgBoxStyle.Information, "Information")
            Me.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Skips the header line and adds the first token of each later line, using only the first 60
    ''' characters and treating commas as spaces. For example, "O17,F3,M9" adds "O17".
    ''' </summary>
    Private Sub LoadDataToListBox(ByVal ListViewFileName As String, ByVal MyListBox As ListBox)
        Dim sr As System.IO.StreamReader = Nothing
        Try
            Dim fs As New System.IO.FileStream(ListViewFileName, IO.FileMode.Open, IO.FileAccess.Read)
            sr = New System.IO.StreamReader(fs)
            Dim lineData As String = sr.ReadLine
            lineData = sr.ReadLine
            While IsNothing(lineData) = False
                If lineData.Length > 59 Then
                    lineData = lineData.Substring(0, 60)
                End If
                lineData = lineData.Replace(",", " ")
                Dim strSplit() As String = Split(Trim(lineData), " ")
                MyListBox.Items.Add(strSplit(0))
                lineData = sr.ReadLine()
            End While
            sr.Close()
        Catch ex As Exception
            If sr IsNot Nothing Then sr.Close()
            MsgBox("Error in loading data into ListBox!", MsgBoxStyle.Information, "Information")
        End Try
    End Sub

    Private Sub ProbSubStructure_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Only asks when results were added and the box is not blank.
        If TextBox1.Modified = True AndAlso TextBox1.Text.Trim.Length > 0 Then
            If Me.WindowState = FormWindowState.Minimized Then Me.WindowState = FormWindowState.Normal
            Me.Focus()

            If MsgBox("Save changes?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Enquiry") = vbYes Then
                Dim fileName As String, testOW As Object
                Dim Prompt As String = "Enter a name for the file to be saved", Title As String = "Input file name"
                Dim DefaultName As String = ProjectName & ".ProbSubStructure"
                ' Repeats until a name is accepted. Empty input, including Cancel, uses the
                ' default name plus the first free number if that name is taken, such as
                ' ".ProbSubStructure0". A typed name that already exists must be confirmed, or the
                ' prompt appears again.
                For counter As Integer = 0 To 99999999
                    testOW = InputBox(Prompt, Title, DefaultName)
                    If testOW Is "" Then
                        testOW = DefaultName
                        If IO.File.Exists(ProjectPath & "\" & testOW) Then
                            For counter2 As Integer = 0 To 9999999
                                If Not IO.File.Exists(ProjectPath & "\" & testOW & counter2.ToString) Then
                                    testOW &= counter2.ToString
                                    Exit For
                                End If
                            Next
                        End If
                        Exit For
                    Else
                        If Not IO.File.Exists(ProjectPath & "\" & testOW) OrElse MsgBox("File " & testOW & " already exists! Replace it?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Enquiry") = vbYes Then
                            Exit For
                        End If
                    End If
                Next
                fileName = CStr(testOW)

                Try
                    ' ASCII encoding replaces any character outside that range.
                    IO.File.WriteAllText(ProjectPath & "\" & fileName, TextBox1.Text, System.Text.Encoding.ASCII)
                Catch ex As Exception
                    MyErrorMsgBox(ex.ToString)
                End Try
            End If
        End If
    End Sub

    Private Sub ComputeButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputeButton.Click
        Dim total As Integer = OffspringListBox.SelectedItems.Count
        ' A pattern is defined over pairs, so at least two offspring are required.
        If total < 2 Then
            MsgBox("A sub-structure must contain at least 2 offspring!", MsgBoxStyle.Information, "Information")
            Return
        End If

        Dim offidx(total - 1) As Integer, counter As Integer, SelectedIdx As ListBox.SelectedIndexCollection = OffspringListBox.SelectedIndices
        For counter = 0 To SelectedIdx.Count - 1
            offidx(counter) = SelectedIdx.Item(counter)
        Next

        ' The block header has a dashed line, the selected IDs joined by commas with a new line
        ' begun once the running text passes 80 characters, and a closing dashed line.
        Dim strout As String = "--------------------------------------------------------------------------------"
        Dim strout2 As String = strout, substr As String = ""
        For counter = 0 To total - 1
            substr &= OffspringListBox.Items(offidx(counter)).ToString
            If counter < total - 1 Then substr &= ","
            If substr.Length > 80 Then
                strout2 &= vbCrLf & substr
                substr = ""
            End If
        Next
        If substr.Length > 0 Then
            strout2 &= vbCrLf & substr
        End If
        strout2 &= vbCrLf & strout
        TextBox1.AppendText(strout2 & vbCrLf & vbCrLf)
        TextBox1.Modified = True

        Dim test As Boolean, counter2 As Integer, prob As Double
        Dim count As Integer = 0
        ' A configuration whose pattern matches any earlier configuration was already reported
        ' there, so each distinct pattern is printed once, at its first configuration.
        For counter = 0 To NumConfig                                                                 'Subconfiguration to compute probability
            test = False
            For counter2 = 0 To counter - 1
                Call CheckConfig(offidx, counter2, counter, test)                                    'Check config 1
                If test = True Then                                                                  'if test=true, subconfig check will not be included in the computation,if test=false otherwise
                    Exit For
                End If
            Next
            If test = False Then
                prob = 0.0#
                ' The sum can start at counter because the loop above found no earlier
                ' configuration matching this pattern. Configuration counter always matches
                ' itself, so prob is at least its own share.
                For counter2 = counter To NumConfig
                    Call CheckConfig(offidx, counter2, counter, test)                               'Check configuration
                    If test = True Then prob += ProbConfig(counter2)
                Next
                prob /= Prob0
                ' Patterns at or below 1% of the total weight are left out of the output.
                If prob > 0.01 Then             'no need to print things that are quite impossible
                    count += 1
                    Dim msgConfig As String = "Prob of SubStructure (" & count.ToString & ") = " & prob.ToString & vbCrLf
                    msgConfig &= "OffspringID".PadRight(30) & "FatherID".PadRight(30) & "MotherID".PadRight(30)
                    For counter2 = 0 To total - 1
                        ' The rows show the parents from configuration counter, the first one with
                        ' this pattern.
                        msgConfig &= vbCrLf & OffspringListBox.Items(offidx(counter2)).ToString.PadRight(30) & Config(0, offidx(counter2), counter).PadRight(30) & Config(1, offidx(counter2), counter).PadRight(30)
                    Next
                    TextBox1.AppendText(msgConfig & vbCrLf & vbCrLf)
                    TextBox1.Modified = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Sets test to True only if configuration j1 gives the offspring in offidx the same pattern as
    ''' configuration j0. A pair with both parents equal in j0 must keep both equal in j1. A pair
    ''' sharing exactly one parent in j0 must share exactly one in j1. A pair sharing none in j0
    ''' must share none in j1.
    ''' </summary>
    Private Sub CheckConfig(ByVal offidx() As Integer, ByVal j1 As Integer, ByVal j0 As Integer, ByRef test As Boolean)
        Dim total As Integer, counter As Integer, counter2 As Integer, counter3 As Integer
        total = offidx.Length
        ' Assumes a match and returns at the first rule that fails.
        test = True
        For counter = 0 To total - 1
            For counter2 = counter + 1 To total - 1                                                  'go through all possible pairs
                If Config(0, offidx(counter), j0) = Config(0, offidx(counter2), j0) AndAlso _
                            Config(1, offidx(counter), j0) = Config(1, offidx(counter2), j0) Then     'If the 2 parents are the same in config 1...
                    If Config(0, offidx(counter), j1) <> Config(0, offidx(counter2), j1) Or _
                            Config(1, offidx(counter), j1) <> Config(1, offidx(counter2), j1) Then
                        test = False                                                                 '...they must still be the same in Config 2
                        Return
                    End If
                ElseIf Config(0, offidx(counter), j0) = Config(0, offidx(counter2), j0) Or _
                        Config(1, offidx(counter), j0) = Config(1, offidx(counter2), j0) Then         'If the 2 parents share one parent in Config 1...
                    If (Config(0, offidx(counter), j1) <> Config(0, offidx(counter2), j1) AndAlso _
                            Config(1, offidx(counter), j1) <> Config(1, offidx(counter2), j1)) Or _
                         (Config(0, offidx(counter), j1) = Config(0, offidx(counter2), j1) AndAlso _
                            Config(1, offidx(counter), j1) = Config(1, offidx(counter2), j1)) Then
                        test = False                                                                 '...they could not be the same in Config 2
                        Return
                    End If
                Else
                    If Config(0, offidx(counter), j1) = Config(0, offidx(counter2), j1) Or _
                        Config(1, offidx(counter), j1) = Config(1, offidx(counter2), j1) Then
                        test = False                                                                 '...they could not be the same in Config 2
                        Return
                    End If
                End If
            Next
            ' A parent ID must be identical in both configurations unless it begins with "*" or
            ' "#" in both, and such IDs are compared only through the pairing rules. For example,
            ' "*2" against "#5" passes, while "F1" against "*2" fails.
            For counter3 = 0 To 1
                Dim c0 As String = Trim(Config(counter3, offidx(counter), j0)).Substring(0, 1)
                Dim c1 As String = Trim(Config(counter3, offidx(counter), j1)).Substring(0, 1)
                If (c0 <> "*" AndAlso c0 <> "#") Or (c1 <> "*" AndAlso c1 <> "#") Then
                    If Trim(Config(counter3, offidx(counter), j0)) <> Trim(Config(counter3, offidx(counter), j1)) Then
                        test = False
                        Return
                    End If
                End If
            Next
        Next
    End Sub
End Class
