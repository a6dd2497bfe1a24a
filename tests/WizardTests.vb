''' <summary>
''' Drives the marker, offspring-genotype and male-genotype tabs of the wizard form through UI.Run
''' and checks the results. Each test opens the wizard with Wizard.Open, loads markers with
''' Wizard.LoadMarkers or the Markers tab, and supplies lines with Wizard.Pick before clicking a
''' Load button. It then clicks Check and reads Wizard.PageDone for that page along with the last
''' message in UI.Seen. Load always follows Pick and Check always follows Load, so each step works
''' on what the step before it stored. Good input must mark pages 1 to 3 done and write the text
''' files into the folder Open returns, while bad input must leave a matching message and the page
''' not done.
''' </summary>
Public Class WizardTests
    <Fact>
    Public Sub GoodMarkersOffspringAndMalesLoadAndCheck()
        UI.Run(Sub()
                   Dim path = Wizard.Open()
                   Wizard.LoadMarkers()
                   Assert.True(Wizard.PageDone(1))
                   Assert.True(IO.File.Exists(IO.Path.Combine(path, "MarkerTypeErrorRate.txt")))
                   ' The default markers give two columns, MK1 and MK2, and three list rows.
                   Assert.Equal({"MK1", "MK2"}, Wizard.Form.MarkerTypeListView.Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text))
                   Assert.Equal(3, Wizard.Form.MarkerTypeListView.Items.Count)
                   Wizard.Form.TabControl1.SelectedTab = Wizard.Form.OffspringGenotypes
                   Wizard.Form.OffGTypeTextBox.Text = "4"
                   Wizard.Pick(Wizard.Offspring)
                   Wizard.Form.OffGTypeRadioButtonLoad.PerformClick()
                   Assert.Equal(4, Wizard.Form.OffGTypeListView.Items.Count)
                   ' The loaded offspring file is written back unchanged, line for line.
                   Assert.Equal(Wizard.Offspring, IO.File.ReadAllLines(IO.Path.Combine(path, "OffspringGenotype.txt")))
                   Wizard.Form.OffGTypeRadioButtonCheck.PerformClick()
                   Assert.True(Wizard.PageDone(2))
                   Wizard.Form.TabControl1.SelectedTab = Wizard.Form.MaleGenotypes
                   Wizard.Form.MaleGTypeTextBox.Text = "2"
                   Wizard.Pick("ID L1a L1b L2a L2b", "M1 1 2 3 4", "M2 2 2 4 4")
                   Wizard.Form.MaleGTypeRadioButtonLoad.PerformClick()
                   Wizard.Form.MaleGTypeRadioButtonCheck.PerformClick()
                   Assert.True(Wizard.PageDone(3))
                   ' Every entry in UI.Seen starting with "Open:" shows the whole valid run raised
                   ' no error message.
                   Assert.All(UI.Seen, Sub(s) Assert.StartsWith("Open:", s))
               End Sub)
    End Sub

    <Theory>
    <InlineData("O2 1 2 3 3", "3", "have the same identification, O2")>
    <InlineData("O9 1 x 3 3", "3", "has incorrect allele format")>
    <InlineData("O9 1 2 3 3", "4", "is not equal to the number (3)")>
    Public Sub BadOffspringGenotypesLeaveThePageNotDone(row As String, number As String, message As String)
        UI.Run(Sub()
                   Wizard.Open()
                   Wizard.LoadMarkers()
                   Wizard.Form.TabControl1.SelectedTab = Wizard.Form.OffspringGenotypes
                   Wizard.Form.OffGTypeTextBox.Text = number
                   Wizard.Pick("ID L1a L1b L2a L2b", "O1 1 2 3 4", "O2 1 2 3 4", row)
                   Wizard.Form.OffGTypeRadioButtonLoad.PerformClick()
                   Wizard.Form.OffGTypeRadioButtonCheck.PerformClick()
                   Assert.Contains(message, UI.Seen.Last())
                   Assert.False(Wizard.PageDone(2))
               End Sub)
    End Sub

    <Fact>
    Public Sub ADominantMarkerWithAValueAbove2IsRefused()
        UI.Run(Sub()
                   Wizard.Open()
                   ' Both loci are marked dominant (type 1), so the offspring allele 3 at locus L1
                   ' for O2 must be refused.
                   Wizard.LoadMarkers("1 1")
                   Wizard.Form.TabControl1.SelectedTab = Wizard.Form.OffspringGenotypes
                   Wizard.Form.OffGTypeTextBox.Text = "2"
                   Wizard.Pick("ID L1 L2", "O1 1 2", "O2 3 1")
                   Wizard.Form.OffGTypeRadioButtonLoad.PerformClick()
                   Wizard.Form.OffGTypeRadioButtonCheck.PerformClick()
                   Assert.Contains("has a value = 3. However, the locus is indicated as dominant marker", UI.Seen.Last())
                   Assert.False(Wizard.PageDone(2))
               End Sub)
    End Sub

    <Fact>
    Public Sub OverTenThousandMalesAtOver200DominantLociCheckOnTheLeadingLoci()
        UI.Run(Sub()
                   Wizard.Open()
                   Dim loci = Enumerable.Range(0, 201)
                   ' Row(i) gives offspring i the value 1 plus bit (l Mod 14) of i at locus l, so
                   ' every allele is 1 or 2 and fits a dominant locus. For example, i = 5 is 101
                   ' in binary, giving 2, 1 and 2 at loci 0 to 2, and locus 14 repeats locus 0.
                   ' Because 10000 is below 2^14, the 201 loci still give each ID up to 10000 its
                   ' own pattern.
                   Dim Row = Function(i As Integer) "O" & i & " " & String.Join(" ", loci.Select(Function(l) 1 + ((i >> (l Mod 14)) And 1)))
                   Wizard.Form.TabControl1.SelectedTab = Wizard.Form.Markers
                   Wizard.Form.NumberOfMarker.Text = "201"
                   ' The four marker lines are the names MK0 to MK200, type 1 for every locus,
                   ' then one row of 0.01 and one row of 0.02.
                   Wizard.Pick(String.Join(" ", loci.Select(Function(l) "MK" & l)), String.Join(" ", loci.Select(Function(l) "1")), String.Join(" ", loci.Select(Function(l) "0.01")), String.Join(" ", loci.Select(Function(l) "0.02")))
                   Wizard.Form.LoadMarkerTypes.PerformClick()
                   Wizard.Form.TabControl1.SelectedTab = Wizard.Form.OffspringGenotypes
                   Wizard.Form.OffGTypeTextBox.Text = "2"
                   Wizard.Pick("ID", Row(0), Row(1))
                   Wizard.Form.OffGTypeRadioButtonLoad.PerformClick()
                   Wizard.Form.OffGTypeRadioButtonCheck.PerformClick()
                   ' The males include the two offspring, with their genotypes.
                   Wizard.Form.TabControl1.SelectedTab = Wizard.Form.MaleGenotypes
                   Wizard.Form.MaleGTypeTextBox.Text = "10001"
                   ' There are 10001 rows for IDs O0 to O10000 behind a bare "ID" header, matching
                   ' the count in the box.
                   Wizard.Pick({"ID"}.Concat(Enumerable.Range(0, 10001).Select(Row)).ToArray())
                   Wizard.Form.MaleGTypeRadioButtonLoad.PerformClick()
                   Wizard.Form.MaleGTypeRadioButtonCheck.PerformClick()
                   Assert.True(Wizard.PageDone(3))
               End Sub)
    End Sub

    <Fact>
    Public Sub AMarkerFileWithAWrongTypeOrCountIsRefused()
        UI.Run(Sub()
                   Wizard.Open()
                   ' A type of 2 is neither 0 nor 1.
                   Wizard.LoadMarkers("0 2")
                   Assert.Contains("must be 0 (codominant) or 1 (dominant)", UI.Seen.Last())
                   Assert.False(Wizard.PageDone(1))
                   ' Three type values are given against the two loci of the default markers.
                   Wizard.LoadMarkers("0 0 1")
                   Assert.Contains("has 3 values, but the number of loci is 2", UI.Seen.Last())
                   Assert.False(Wizard.PageDone(1))
               End Sub)
    End Sub

    <Fact>
    Public Sub HaplodiploidMalesInTwoColumnsPerLocusAreRepairedAndSavedInOne()
        UI.Run(Sub()
                   Dim path = Wizard.Open()
                   Wizard.LoadMarkers()
                   ' Haplodiploid must be set before the males are loaded, because the collapse
                   ' happens during Load.
                   Wizard.Form.HaploDiploid.Checked = True
                   Wizard.Form.TabControl1.SelectedTab = Wizard.Form.MaleGenotypes
                   Wizard.Form.MaleGTypeTextBox.Text = "2"
                   Wizard.Pick("ID L1a L1b L2a L2b", "M1 1 1 3 3", "M2 2 2 4 4")
                   Wizard.Form.MaleGTypeRadioButtonLoad.PerformClick()
                   ' Each pair of identical locus columns becomes one column. M1 "1 1 3 3" is
                   ' saved as "M1 1 3 ", the header becomes the locus numbers "1 2", and every
                   ' line keeps a trailing space.
                   Assert.Equal({"ID 1 2 ", "M1 1 3 ", "M2 2 4 "}, IO.File.ReadAllLines(IO.Path.Combine(path, "MaleGenotype.txt")))
                   Wizard.Form.MaleGTypeRadioButtonCheck.PerformClick()
                   Assert.True(Wizard.PageDone(3))
                   ' M2 now carries 2 and 1 at locus 1, so the haplodiploid Load itself refuses it
                   ' before any Check.
                   Wizard.Pick("ID L1a L1b L2a L2b", "M1 1 1 3 3", "M2 2 1 4 4")
                   Wizard.Form.MaleGTypeRadioButtonLoad.PerformClick()
                   Assert.Contains("Male M2 has two different alleles at locus 1, MK1", UI.Seen.Last())
               End Sub)
    End Sub
End Class
