Partial Public Class FormSimu
    Inherits System.Windows.Forms.Form

#Region "Choices"
    ''' <summary>A monogamous sex mates within a matrix with one partner, whose box is fixed at 1.</summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Index 0 makes both sexes monogamous, 1 only males and 2 only females, while any other
        ' index leaves both boxes editable.
        Dim MaleMonogamy As Boolean = ComboBox1.SelectedIndex = 0 Or ComboBox1.SelectedIndex = 1
        Dim FemaleMonogamy As Boolean = ComboBox1.SelectedIndex = 0 Or ComboBox1.SelectedIndex = 2
        ' The value is set before the box is disabled, so a monogamous sex keeps exactly 1 while
        ' the user cannot change it.
        If MaleMonogamy Then NumericUpDown10.Value = 1
        NumericUpDown10.Enabled = Not MaleMonogamy
        If FemaleMonogamy Then NumericUpDown9.Value = 1
        NumericUpDown9.Enabled = Not FemaleMonogamy
    End Sub

    ''' <summary>
    ''' Inbreeding makes Parental F meaningful, and the parental selfing rate where the species is
    ''' monoecious; otherwise they are 0.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged, ComboBox3.SelectedIndexChanged
        ' This handler also runs for ComboBox3, so changing either box works out both boxes again.
        Dim Inbreeding As Boolean = ComboBox2.SelectedIndex = 1
        If Not Inbreeding Then NumericUpDown6.Value = 0
        NumericUpDown6.Enabled = Inbreeding
        ' Selfing needs inbreeding and a ComboBox3 text starting with "Monoecious". A box that
        ' gets disabled is zeroed first, so it never keeps an old value.
        Dim Selfing As Boolean = Inbreeding And ComboBox3.Text.StartsWith("Monoecious")
        If Not Selfing Then NumericUpDown7.Value = 0
        NumericUpDown7.Enabled = Selfing
    End Sub

    ''' <summary>
    ''' Any choice after the first enables both boxes. Index 0, or no choice (-1), disables them but
    ''' leaves their values as they are.
    ''' </summary>
    Private Sub ComboBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox8.SelectedIndexChanged
        NumericUpDown4.Enabled = ComboBox8.SelectedIndex > 0
        NumericUpDown3.Enabled = ComboBox8.SelectedIndex > 0
    End Sub
#End Region

#Region "Tables"
    ''' <summary>
    ''' Loads the table the user picks into Grid: its first line names the columns, after the first
    ''' IDColumns of Names where given; each row has IDColumns IDs, then whole numbers, as many as
    ''' the columns, or any number of them where Width is 0. A file of another layout is a message,
    ''' and the grid is left as it was.
    ''' </summary>
    Private Function LoadTable(ByVal Grid As DataGridView, ByVal Names() As String, ByVal IDColumns As Integer, ByVal Width As Integer, ByVal Layout As String) As Boolean
        ' A cancelled dialog returns False and changes nothing.
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Return False
        Dim Rows As New Collections.Generic.List(Of String())
        For Each Line As String In System.IO.File.ReadAllLines(OpenFileDialog1.FileName)
            ' Blank lines are dropped and runs of spaces, commas or tabs count as one separator,
            ' so row r in messages is the r-th non-blank line after the header line.
            If Line.Trim.Length > 0 Then Rows.Add(Line.Split({" "c, ","c, vbTab(0)}, StringSplitOptions.RemoveEmptyEntries))
        Next
        Dim Header As New Collections.Generic.List(Of String)
        If Names IsNot Nothing Then Header.AddRange(Names)
        ' The header is Names followed by the first line's tokens. For example, {"Dad"} with "M1
        ' M2 M3" gives four columns, so each dad row must hold four values.
        If Rows.Count > 0 Then Header.AddRange(Rows(0))
        ' For ragged files the header grows to the longest row with numbered names. A 3-name
        ' header and a 5-value row add the names "4" and "5".
        If Width = 0 Then
            For Each Row As String() In Rows
                Do While Header.Count < Row.Length
                    Header.Add((Header.Count + 1).ToString)
                Loop
            Next
        End If
        Dim Table As New DataTable("MyTable")
        ' A file with fewer than two non-blank lines, or with only a header, is a fault.
        Dim Number As Double, Fault As String = If(Rows.Count < 2, "it has no rows", "")
        For Each Name As String In Header
            ' A duplicate name gets the current column count appended, so a second "A" after two
            ' columns becomes "A_2".
            Table.Columns.Add(If(Table.Columns.Contains(Name), Name & "_" & Table.Columns.Count.ToString, Name))
        Next
        ' The loop stops at the first fault. Rows added before it stay only in the discarded
        ' Table.
        For r As Integer = 1 To Rows.Count - 1
            If Fault <> "" Then Exit For
            ' With a fixed width, every row must hold exactly Header.Count values. With width 0,
            ' shorter rows are accepted and the cells they lack stay empty.
            If Width > 0 AndAlso Rows(r).Length <> Header.Count Then Fault = "row " & r.ToString & " has " & Rows(r).Length.ToString & " values, not " & Header.Count.ToString
            ' The first IDColumns values are IDs and are not parsed. The rest must parse as
            ' invariant-culture floating-point text, such as "3" or "1e-3".
            For c As Integer = IDColumns To Rows(r).Length - 1
                If Fault = "" AndAlso Not Double.TryParse(Rows(r)(c), Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Number) Then Fault = "value " & Rows(r)(c) & " of row " & r.ToString & " is not a number"
            Next
            If Fault = "" Then Table.Rows.Add(Rows(r))
        Next
        If Fault <> "" Then
            MyErrorMsgBox("The file " & OpenFileDialog1.FileName & " is not " & Layout & ": " & Fault & "!")
            Return False
        End If
        ' Only a successful load replaces workTable. It is shared by every loader, and the callers
        ' read it right after this returns.
        workTable = Table
        Grid.DataSource = workTable
        Return True
    End Function

    Private Sub LoadMatingStruct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadMatingStruct.Click
        If Not LoadTable(DataGridView1, {"Dad"}, 1, 1, "a mating matrix (a line of the mums' IDs, then a row per dad: his ID and his numbers of offspring with each mum)") Then Exit Sub
        ' The loaded dads (rows) and mums (columns after the Dad ID column) set the two boxes. A
        ' count outside a box's Minimum or Maximum raises an exception.
        NumericUpDown9.Value = workTable.Rows.Count
        NumericUpDown10.Value = workTable.Columns.Count - 1
    End Sub

    Private Sub LoadKnownDadMum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadKnownDadMum.Click
        LoadTable(DataGridView2, Nothing, 2, 1, "a table of known dads and mums (a header line, then rows of dad ID, mum ID and number of offspring)")
    End Sub

    Private Sub RadioButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.Click
        LoadTable(DataGridView3, Nothing, 1, 1, "a table of known dads (a header line, then rows of dad ID and number of offspring)")
    End Sub

    Private Sub RadioButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.Click
        LoadTable(DataGridView4, Nothing, 1, 1, "a table of known mums (a header line, then rows of mum ID and number of offspring)")
    End Sub

    ''' <summary>Marker IDs name the columns; types, dropout rates and error rates are the rows.</summary>
    Private Sub LoadMarkerTypes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadMarkerTypes.Click
        ' With no ID columns every value must be numeric, and each column is one marker, so the
        ' column count becomes the number of markers.
        If Not LoadTable(DataGridView5, Nothing, 0, 1, "a marker file (a line each of marker IDs, marker types, dropout rates and error rates)") Then Exit Sub
        NumericUpDown15.Value = workTable.Columns.Count
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The allele file is ragged (width 0). A successful load sets ComboBox9 to its fourth
        ' choice.
        If LoadTable(DataGridView6, Nothing, 0, 0, "an allele frequency file (a header line, then per locus a line of alleles and a line of their frequencies)") Then ComboBox9.SelectedIndex = 3
    End Sub
#End Region

#Region "Save Data"
    ''' <summary>
    ''' With every choice of the Parameters tab made and the sibship sizes fitting the mating
    ''' system, writes each setting and loaded table to ProjectPath\Input3.par and opens the project.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Choices and ChoiceLabels are parallel arrays: the same index pairs a box with the label
        ' used in its message and its file line.
        Dim Choices() As ComboBox = {ComboBox1, ComboBox2, ComboBox3, ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox8, ComboBoxClone, ComboBoxScale}
        Dim ChoiceLabels() As Label = {Label6, Label7, Label8, Label9, Label10, Label11, Label12, Label13, Label31, Label32}
        For i As Integer = 0 To Choices.Length - 1
            If Choices(i).SelectedIndex < 0 Then
                TabControl1.SelectedTab = TabPage1
                MyErrorMsgBox("Choose the " & ChoiceLabels(i).Text & "!")
                Exit Sub
            End If
        Next
        ' Saving goes on only if TabPage1 is not the selected tab after this call; that is how the
        ' result of the call is read here.
        TabControl1_Selecting(TabControl1, Nothing)
        If TabControl1.SelectedTab Is TabPage1 Then Exit Sub

        Dim Par As New System.Text.StringBuilder
        ' Each setting is one line: the value padded to 12 characters, " ! ", then the label with
        ' its line breaks flattened. For example, 5 with "Number of" and "loci" on two lines
        ' becomes "5" plus 11 spaces, then "! Number of loci".
        Dim Setting = Sub(Value As Object, Name As Label) Par.AppendLine(Value.ToString.PadRight(12) & " ! " & Name.Text.Replace(vbCrLf, " "))
        ' The file's line order is the order of these calls: replicates, the ten choices, seven
        ' values, ten more items, then six tables. Reordering any call changes the layout.
        Setting(NumericUpDownReplicate.Value, Label30)
        For i As Integer = 0 To Choices.Length - 1
            Setting(Choices(i).SelectedIndex, ChoiceLabels(i))
        Next
        Setting(NumericUpDown1.Value, Label1)
        Setting(NumericUpDown2.Value, Label2)
        Setting(NumericUpDown4.Value, Label14)
        Setting(NumericUpDown3.Value, Label15)
        Setting(NumericUpDown6.Value, Label4)
        Setting(NumericUpDown7.Value, Label16)
        Setting(NumericUpDown5.Value, Label3)
        For Each Item As Object() In {New Object() {NumericUpDown8, Label17}, New Object() {NumericUpDown9, Label18}, New Object() {NumericUpDown10, Label19},
                                      New Object() {NumericUpDown11, Label20}, New Object() {NumericUpDown12, Label21}, New Object() {NumericUpDown13, Label22},
                                      New Object() {NumericUpDown14, Label23}, New Object() {NumericUpDown15, Label24}, New Object() {ComboBox9, Label25}, New Object() {NumericUpDown16, Label26}}
            ' ComboBox9 writes its selected index and every other item writes its Value.
            Setting(If(TypeOf Item(0) Is ComboBox, CType(Item(0), ComboBox).SelectedIndex, CType(Item(0), NumericUpDown).Value), CType(Item(1), Label))
        Next
        For Each Grid As DataGridView In {DataGridView1, DataGridView2, DataGridView3, DataGridView4, DataGridView5, DataGridView6}
            Dim Table As DataTable = TryCast(Grid.DataSource, DataTable)
            ' Each grid writes its row count, which is 0 when no table is loaded. A loaded table
            ' then adds a line of column names and one space-separated line per row.
            Par.AppendLine(If(Table Is Nothing, "0", Table.Rows.Count.ToString).PadRight(12) & " ! Number of rows of the table " & Grid.Name)
            If Table Is Nothing Then Continue For
            Dim Names As New Collections.Generic.List(Of String)
            For Each Column As DataColumn In Table.Columns
                Names.Add(Column.ColumnName)
            Next
            Par.AppendLine(String.Join(" ", Names))
            For Each Row As DataRow In Table.Rows
                ' Empty cells print as empty text.
                Par.AppendLine(String.Join(" ", Array.ConvertAll(Row.ItemArray, Function(v) v.ToString)))
            Next
        Next
        ' Any earlier Input3.par in ProjectPath is overwritten.
        System.IO.File.WriteAllText(ProjectPath & "\Input3.par", Par.ToString)
        ' The project flags and replicate count are set before ProjectSelectedChanged runs.
        ProjectSelected = True
        NumRepeat = CInt(NumericUpDownReplicate.Value)
        ProjectSelectedChanged()
    End Sub
#End Region

End Class
