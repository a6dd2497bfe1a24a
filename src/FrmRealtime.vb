Imports ChartDirector

Public Class FrmRealtime
    Const sampleSize As Integer = 100
    Const sampleSize1 As Integer = sampleSize - 1 'sampleSize Minus 1
    Dim dataSeriesA(sampleSize - 1) As Double
    Dim dataSeriesB(sampleSize - 1) As Double
    Dim Iterate(sampleSize - 1) As Double

    Friend FrmRealTimeNumPoint As Integer = 0

    Private Sub FrmRealtime_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.MdiParent = Form1
        FrmRealTimeNumPoint = 0
        With ComboBox1
            .Enabled = True
            .Items.Clear()

            Dim OutputType() As String = {"None", "LogLikelihood", "#PaternalFamily", "#MaternalFamily", "#Cluster", "#FullsibFamily", "#HalfsibDyad", "#FullsibDyad", "#AssignedMale", "#AssignedFemale", "#DadAssignedOffspring", "#MumAssignedOffspring"}
            For i As Integer = 0 To 1
                .Items.Add(OutputType(i))
            Next
            ' Both not 1 adds items 2 to 7. Only Monogamy(0) not 1 adds 2, 5, 6, 7. Only
            ' Monogamy(1) not 1 adds 3, 5, 6, 7. Both equal to 1 adds just 5 and 7.
            If Monogamy(0) <> 1 And Monogamy(1) <> 1 Then
                For i As Integer = 2 To 7
                    .Items.Add(OutputType(i))
                Next
            ElseIf Monogamy(0) <> 1 Then
                For i As Integer = 2 To 7
                    If i <> 3 And i <> 4 Then .Items.Add(OutputType(i))
                Next
            ElseIf Monogamy(1) <> 1 Then
                For i As Integer = 3 To 7
                    If i <> 4 Then .Items.Add(OutputType(i))
                Next
            Else
                For i As Integer = 5 To 7 Step 2
                    .Items.Add(OutputType(i))
                Next
            End If
            ' Items 8 and 10 both depend on NumCandidate(0), and 9 and 11 on NumCandidate(1). They
            ' are added in the order 8, 9, 10, 11.
            If NumCandidate(0) > 0 Then .Items.Add(OutputType(8))
            If NumCandidate(1) > 0 Then .Items.Add(OutputType(9))
            If NumCandidate(0) > 0 Then .Items.Add(OutputType(10))
            If NumCandidate(1) > 0 Then .Items.Add(OutputType(11))
            .SelectedIndex = 0

            Dim tmp As String
            ' Item positions change with Monogamy and NumCandidate, so codes are looked up by item
            ' text, not by OutputType index.
            For i As Integer = 0 To .Items.Count - 1
                tmp = .Items(i).ToString
                ' Order matters. The search ignores case, so "Female" must be tested before
                ' "Male". Otherwise "#AssignedFemale" would get code 7.
                If InStr(tmp, "Likelihood", CompareMethod.Text) <> 0 Then
                    ' "None" matches no test, so its DatasetIndex entry keeps whatever value it
                    ' had before.
                    DatasetIndex(i) = 0
                ElseIf InStr(tmp, "Paternal", CompareMethod.Text) <> 0 Then
                    DatasetIndex(i) = 1
                ElseIf InStr(tmp, "Maternal", CompareMethod.Text) <> 0 Then
                    DatasetIndex(i) = 2
                ElseIf InStr(tmp, "Cluster", CompareMethod.Text) <> 0 Then
                    DatasetIndex(i) = 3
                ElseIf InStr(tmp, "FullsibFamily", CompareMethod.Text) <> 0 Then
                    DatasetIndex(i) = 4
                ElseIf InStr(tmp, "HalfsibDyad", CompareMethod.Text) <> 0 Then
                    DatasetIndex(i) = 5
                ElseIf InStr(tmp, "FullsibDyad", CompareMethod.Text) <> 0 Then
                    DatasetIndex(i) = 6
                ElseIf InStr(tmp, "Female", CompareMethod.Text) <> 0 Then
                    DatasetIndex(i) = 8
                ElseIf InStr(tmp, "Male", CompareMethod.Text) <> 0 Then
                    DatasetIndex(i) = 7
                ElseIf InStr(tmp, "Dad", CompareMethod.Text) <> 0 Then
                    DatasetIndex(i) = 9
                ElseIf InStr(tmp, "Mum", CompareMethod.Text) <> 0 Then
                    DatasetIndex(i) = 10
                End If
            Next
        End With
    End Sub

    Private Sub copyMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles copyMenuItem.Click
        'In WinForms, using the clipboard requires the current thread to be in STA mode.
        Clipboard.SetDataObject(winChartViewer1.Image, True)
    End Sub

    '
    ' Update the data and draw the chart
    '
    Sub UpdateData(ByVal Idx As Short)
        ' Get the data
        Dim dataA As Double = MidResult(Idx, 1)
        Dim dataB As Double = MidResult(Idx, 2)
        ' The x value always comes from row 1 of MidResult, whatever Idx is.
        Dim iter As Double = MidResult(1, 0)

        ' The first point fills all 100 slots with the same value, so the chart starts as a flat
        ' line, not zeros. It starts this way again after a series change resets the counter.
        If FrmRealTimeNumPoint = 0 Then
            ' The data arrays are empty. Set up the arrays.
            For i As Integer = 0 To sampleSize1
                dataSeriesA(i) = dataA
                dataSeriesB(i) = dataB
                Iterate(i) = iter
            Next
        Else
            shiftData(dataSeriesA, dataA)
            shiftData(dataSeriesB, dataB)
            shiftData(Iterate, iter)
        End If
        FrmRealTimeNumPoint += 1

        ' Update the chart and display it
        drawChart(winChartViewer1)

    End Sub

    ''' <summary>
    ''' Shifts data in place: the oldest value at index 0 is dropped and the new one goes last.
    ''' </summary>
    Private Sub shiftData(ByVal data() As Double, ByVal newValue As Double)
        For i As Integer = 1 To sampleSize1
            data(i - 1) = data(i)
        Next
        data(sampleSize1) = newValue
    End Sub


    Private Sub drawChart(ByVal viewer As WinChartViewer)
        ' Keep track of the minimum and maximum value for y-axis auto-scaling.
        Static minValue As Double = 0
        Static maxValue As Double = 0

        ' Create a XYChart object of size 1000 x 340 pixels, with 0xf4f4f8 as
        ' background color, 0x000000 as the border color, and using rounded border.
        Dim c As XYChart = New XYChart(1000, 340, &HF4F4F8, &H0, 1)
        c.setRoundedFrame(Chart.CColor(Me.BackColor))

        ' Set the plotarea at (80, 72) and of size 900 x 225 pixels, with white
        ' background. Turn on both horizontal and vertical grid lines with light
        ' grey color (0xcccccc)
        c.setPlotArea(80, 72, 900, 225, &HFFFFFF, -1, -1, &HCCCCCC, &HCCCCCC)

        ' To allow interaction on the chart, we confine the area within which the
        ' drawing can be updated to only within the plot area.
        c.setClipping()

        ' Add a text to show the current value
        c.addText(595, 52, "Iterate: " & Iterate(Iterate.Length - 1), "Arial", 9, &H1)

        ' Add a legend box at the top-left of the chart with horizontal layout.
        ' Use 9 pts Arial bold font. Set the background and border color to
        ' transparent.
        Dim legendBox As LegendBox = c.addLegend2(55, 43, 2, "Arial Bold", 9)
        legendBox.setBackground(Chart.Transparent, Chart.Transparent)
        legendBox.setWidth(520)

        ' Set y axis title
        c.yAxis.setTitle(ComboBox1.SelectedItem.ToString, "Arial Bold", 10)

        ' Tick density for x-axis is increased because of the wide plot area.
        c.xAxis.setTickDensity(75, 15)

        ' Set x axis title
        c.xAxis.setTitle("Iterate", "Arial Bold", 10)
        c.xAxis.setWidth(2)
        c.yAxis.setWidth(2)

        ' Only draw when there are valid data
        If Iterate(sampleSize1) < (1) Then GoTo DrawChartEnd

        ' Set axis upper/lower bounds
        Dim minDataAB As Double = System.Math.Min(dataSeriesA(sampleSize1), dataSeriesB(sampleSize1))
        Dim maxDataAB As Double = System.Math.Max(dataSeriesA(sampleSize1), dataSeriesB(sampleSize1))

        ' Rescales only when the newest values reach the remembered bounds. The range is padded by
        ' the spread on each side. For example, A = -120 and B = -100 give -140 to -80. Equal
        ' values are padded by a tenth of their size, or by 1 at 0, so the range is never empty.
        If (minValue >= (minDataAB) Or maxValue <= maxDataAB) Then
            Dim spread As Double = maxDataAB - minDataAB
            If spread = 0 Then spread = If(maxDataAB = 0, 1, Math.Abs(maxDataAB) / 10)
            minValue = minDataAB - spread
            maxValue = maxDataAB + spread
        End If
        c.yAxis().setLinearScale(minValue, maxValue)

        ' Add a line layer for the lines, using a line width of 2 pixels

        c.xAxis().setLinearScale(Iterate(0), Iterate(sampleSize1))
        c.xAxis().setLabelFormat("{value}")

        ' A negative minimum, such as a log likelihood, switches the y labels to scientific
        ' format.
        If minDataAB < 0 Then
            c.yAxis().setLabelFormat("{value|E3}")
        Else
            c.yAxis().setLabelFormat("{value}")
        End If
        Dim layer As LineLayer = c.addLineLayer2
        layer.setLineWidth(2)
        ' Points are placed by iteration number, not by array position.
        layer.setXData(Iterate)
        ' add the data
        layer.addDataSet(dataSeriesA, &HFF0000, "Crrt " + ComboBox1.SelectedItem.ToString + ": <*bgColor=FFCCCC*>" + c.formatValue(dataSeriesA(sampleSize1), " {value|2} "))
        ' add the data
        layer.addDataSet(dataSeriesB, &HCC00, "Best " + ComboBox1.SelectedItem.ToString + ": <*bgColor=CCFFCC*>" + c.formatValue(dataSeriesB(sampleSize1), " {value|2} "))

        ' Display the chart
DrawChartEnd:
        ' The GoTo jumps here while the newest iteration is below 1, so only the frame, legend and
        ' titles are shown.
        viewer.Image = c.makeImage()
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Restarting the window stops values of the old quantity mixing with the new one.
        FrmRealTimeNumPoint = 0
    End Sub

    Public Sub New()
        MyBase.New()
        Chart.setLicenseCode("YOUR-CHARTDIRECTOR-LICENSE-CODE")

        '-This call is required by the Windows Form Designer.
        Me.InitializeComponent()

        '-Add any initialization after the InitializeComponent() call
    End Sub

End Class
