' Stand-in for the ChartDirector charting library, which can't be had here. It holds only the
' members that FrmRealtime calls and draws its line charts for real with System.Drawing. It takes
' no licence code and depends on none.
Namespace ChartDirector

    Public Class Chart
        ''' <summary>Colour with all alpha bits set: nothing is drawn.</summary>
        Public Const Transparent As Integer = &HFF000000

        ''' <summary>The stand-in accepts no licence code.</summary>
        Public Shared Function setLicenseCode(ByVal licenseCode As String) As Boolean
            Return False
        End Function

        ''' <summary>A colour as &amp;HRRGGBB, its transparency in the top byte.</summary>
        Public Shared Function CColor(ByVal c As Color) As Integer
            Return ((255 - c.A) << 24) Or (CInt(c.R) << 16) Or (CInt(c.G) << 8) Or c.B
        End Function

        Friend Shared Function ToColor(ByVal c As Integer) As Color
            Return Color.FromArgb(255 - ((c >> 24) And &HFF), (c >> 16) And &HFF, (c >> 8) And &HFF, c And &HFF)
        End Function

        Friend Shared Function Visible(ByVal c As Integer) As Boolean
            Return ((c >> 24) And &HFF) <> &HFF
        End Function

        ''' <summary>Fills the {value}, {value|N} and {value|EN} fields of a label format.</summary>
        Friend Shared Function Format(ByVal value As Double, ByVal labelFormat As String) As String
            Dim m = Text.RegularExpressions.Regex.Match(labelFormat, "\{value(\|(E?)(\d+))?\}")
            If Not m.Success Then Return labelFormat
            Dim s As String
            If Not m.Groups(1).Success Then
                s = value.ToString("G6", Globalization.CultureInfo.InvariantCulture)
            Else
                s = value.ToString(If(m.Groups(2).Value = "E", "0." & New String("0"c, CInt(m.Groups(3).Value)) & "E+0", "F" & m.Groups(3).Value), Globalization.CultureInfo.InvariantCulture)
            End If
            Return labelFormat.Substring(0, m.Index) & s & labelFormat.Substring(m.Index + m.Length)
        End Function
    End Class

    ''' <summary>A picture box that shows the chart image.</summary>
    Public Class WinChartViewer
        Inherits PictureBox
    End Class

    Public Class Axis
        Friend Title As String = "", TitleFont As Font, LabelFormat As String = "{value}"
        Friend TickSpacing As Integer = 30, LineWidth As Integer = 1
        Friend Min, Max As Double, Scaled As Boolean

        Public Sub setTitle(ByVal text As String, Optional ByVal font As String = "Arial", Optional ByVal fontSize As Double = 8)
            Title = text
            TitleFont = New Font(font.Replace(" Bold", ""), CSng(fontSize), If(font.Contains("Bold"), FontStyle.Bold, FontStyle.Regular))
        End Sub

        ''' <summary>
        ''' The minor tick spacing is ignored in this stub, and only major ticks are used, whereas
        ''' ChartDirector also draws minor ticks at that spacing.
        ''' </summary>
        Public Sub setTickDensity(ByVal majorTickSpacing As Integer, Optional ByVal minorTickSpacing As Integer = -1)
            TickSpacing = majorTickSpacing
        End Sub

        Public Sub setWidth(ByVal width As Integer)
            LineWidth = width
        End Sub

        Public Sub setLinearScale(ByVal lowerLimit As Double, ByVal upperLimit As Double)
            Min = lowerLimit : Max = upperLimit : Scaled = True
        End Sub

        Public Sub setLabelFormat(ByVal formatString As String)
            LabelFormat = formatString
        End Sub

        ''' <summary>Major tick values: a 1, 2 or 5 step giving about one tick per TickSpacing pixels.</summary>
        Friend Function Ticks(ByVal pixels As Integer) As List(Of Double)
            Dim result As New List(Of Double)
            Dim range = Max - Min
            If range <= 0 OrElse Double.IsNaN(range) OrElse Double.IsInfinity(range) Then
                result.Add(Min)
                Return result
            End If
            Dim raw = range / Math.Max(1, pixels \ TickSpacing)
            Dim unit = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            Dim stepSize = unit * If(raw / unit <= 1, 1, If(raw / unit <= 2, 2, If(raw / unit <= 5, 5, 10)))
            For v = Math.Ceiling(Min / stepSize) * stepSize To Max + stepSize / 1000000.0 Step stepSize
                result.Add(v)
            Next
            Return result
        End Function
    End Class

    Public Class LegendBox
        Friend X, Y As Integer, FontName As String, FontSize As Double, Width As Integer = -1
        Friend Back As Integer = &HFFFFFF, Edge As Integer = 0

        Public Sub setBackground(ByVal color As Integer, Optional ByVal edgeColor As Integer = -1)
            Back = color : Edge = edgeColor
        End Sub

        Public Sub setWidth(ByVal width As Integer)
            Me.Width = width
        End Sub
    End Class

    Public Class LineLayer
        Friend LineWidth As Integer = 1, XData As Double()
        Friend ReadOnly DataSets As New List(Of Tuple(Of Double(), Integer, String))

        Public Sub setLineWidth(ByVal width As Integer)
            LineWidth = width
        End Sub

        Public Sub setXData(ByVal xData As Double())
            Me.XData = xData
        End Sub

        Public Sub addDataSet(ByVal data As Double(), Optional ByVal color As Integer = -1, Optional ByVal name As String = "")
            DataSets.Add(Tuple.Create(CType(data.Clone(), Double()), color, name))
        End Sub
    End Class

    Public Class XYChart
        Private ReadOnly Width, Height, Back, Edge As Integer
        Private Frame As Integer = -1
        Private Plot As Rectangle, PlotBack, HGrid, VGrid As Integer
        Private ReadOnly Texts As New List(Of Tuple(Of Integer, Integer, String, Font, Integer))
        Private Legend As LegendBox
        Private ReadOnly Layers As New List(Of LineLayer)
        Private ReadOnly X As New Axis With {.TickSpacing = 50}, Y As New Axis

        ''' <summary>
        ''' raisedEffect is ignored in this stub, whereas ChartDirector draws a raised border of
        ''' that width around the chart.
        ''' </summary>
        Public Sub New(ByVal width As Integer, ByVal height As Integer, Optional ByVal bgColor As Integer = &HFFFF0000, Optional ByVal edgeColor As Integer = Chart.Transparent, Optional ByVal raisedEffect As Integer = 0)
            Me.Width = width : Me.Height = height : Back = bgColor : Edge = edgeColor
            Plot = New Rectangle(0, 0, width, height)
        End Sub

        ''' <summary>
        ''' Here the colour only clears the image and no corners are rounded, unlike ChartDirector,
        ''' which draws a rounded frame in it.
        ''' </summary>
        Public Sub setRoundedFrame(Optional ByVal extColor As Integer = &HFFFFFF)
            Frame = extColor
        End Sub

        ''' <summary>
        ''' altBgColor and edgeColor are ignored in this stub, whereas ChartDirector alternates the
        ''' plot background between the two colours and borders the plot area with edgeColor.
        ''' </summary>
        Public Sub setPlotArea(ByVal x As Integer, ByVal y As Integer, ByVal width As Integer, ByVal height As Integer, Optional ByVal bgColor As Integer = Chart.Transparent, Optional ByVal altBgColor As Integer = -1, Optional ByVal edgeColor As Integer = -1, Optional ByVal hGridColor As Integer = &HC0C0C0, Optional ByVal vGridColor As Integer = Chart.Transparent)
            Plot = New Rectangle(x, y, width, height) : PlotBack = bgColor : HGrid = hGridColor : VGrid = vGridColor
        End Sub

        ''' <summary>Lines are always clipped to the plot area.</summary>
        Public Sub setClipping(Optional ByVal margin As Integer = 0)
        End Sub

        ''' <summary>
        ''' " Bold" is cut from the font name and no style is set, so text is always regular, while
        ''' ChartDirector draws a font named "Arial Bold" in bold.
        ''' </summary>
        Public Sub addText(ByVal x As Integer, ByVal y As Integer, ByVal text As String, Optional ByVal font As String = "Arial", Optional ByVal fontSize As Double = 8, Optional ByVal fontColor As Integer = 0)
            Texts.Add(Tuple.Create(x, y, text, New Font(font.Replace(" Bold", ""), CSng(fontSize)), fontColor))
        End Sub

        ''' <summary>
        ''' noOfCols is ignored, and DrawLegend lays the entries in a single row, whereas
        ''' ChartDirector arranges them in that many columns.
        ''' </summary>
        Public Function addLegend2(ByVal x As Integer, ByVal y As Integer, ByVal noOfCols As Integer, Optional ByVal font As String = "Arial", Optional ByVal fontSize As Double = 8) As LegendBox
            Legend = New LegendBox With {.X = x, .Y = y, .FontName = font, .FontSize = fontSize}
            Return Legend
        End Function

        Public Function xAxis() As Axis
            Return X
        End Function

        Public Function yAxis() As Axis
            Return Y
        End Function

        Public Function addLineLayer2() As LineLayer
            Dim layer As New LineLayer
            Layers.Add(layer)
            Return layer
        End Function

        Public Function formatValue(ByVal value As Double, ByVal formatString As String) As String
            Return Chart.Format(value, formatString)
        End Function

        Public Function makeImage() As Image
            Dim bmp As New Bitmap(Width, Height)
            Using g = Graphics.FromImage(bmp), font As New Font("Arial", 8)
                g.Clear(If(Chart.Visible(Frame), Chart.ToColor(Frame), Color.White))
                Using b As New SolidBrush(Chart.ToColor(Back))
                    g.FillRectangle(b, 0, 0, Width - 1, Height - 1)
                End Using
                If Chart.Visible(Edge) Then g.DrawRectangle(New Pen(Chart.ToColor(Edge)), 0, 0, Width - 1, Height - 1)
                If Chart.Visible(PlotBack) Then g.FillRectangle(New SolidBrush(Chart.ToColor(PlotBack)), Plot)
                ScaleAxes()
                Dim ToX = Function(v As Double) CSng(Plot.Left + If(X.Max = X.Min, 0, (v - X.Min) / (X.Max - X.Min) * Plot.Width))
                Dim ToY = Function(v As Double) CSng(Plot.Bottom - If(Y.Max = Y.Min, Plot.Height / 2, (v - Y.Min) / (Y.Max - Y.Min) * Plot.Height))
                For Each t In Y.Ticks(Plot.Height)
                    If Chart.Visible(HGrid) Then g.DrawLine(New Pen(Chart.ToColor(HGrid)), Plot.Left, ToY(t), Plot.Right, ToY(t))
                    Dim label = Chart.Format(t, Y.LabelFormat)
                    g.DrawString(label, font, Brushes.Black, Plot.Left - 4 - g.MeasureString(label, font).Width, ToY(t) - 6)
                Next
                For Each t In X.Ticks(Plot.Width)
                    If Chart.Visible(VGrid) Then g.DrawLine(New Pen(Chart.ToColor(VGrid)), ToX(t), Plot.Top, ToX(t), Plot.Bottom)
                    Dim label = Chart.Format(t, X.LabelFormat)
                    g.DrawString(label, font, Brushes.Black, ToX(t) - g.MeasureString(label, font).Width / 2, Plot.Bottom + 4)
                Next
                g.DrawLine(New Pen(Color.Black, X.LineWidth), Plot.Left, Plot.Bottom, Plot.Right, Plot.Bottom)
                g.DrawLine(New Pen(Color.Black, Y.LineWidth), Plot.Left, Plot.Top, Plot.Left, Plot.Bottom)
                If X.Title <> "" Then g.DrawString(X.Title, X.TitleFont, Brushes.Black, Plot.Left + (Plot.Width - g.MeasureString(X.Title, X.TitleFont).Width) / 2, Plot.Bottom + 18)
                If Y.Title <> "" Then
                    Dim state = g.Save()
                    g.TranslateTransform(4, Plot.Top + (Plot.Height + g.MeasureString(Y.Title, Y.TitleFont).Width) / 2)
                    g.RotateTransform(-90)
                    g.DrawString(Y.Title, Y.TitleFont, Brushes.Black, 0, 0)
                    g.Restore(state)
                End If
                g.SetClip(Plot)
                For Each layer In Layers
                    For Each ds In layer.DataSets
                        Dim points = ds.Item1.Select(Function(v, i) New PointF(ToX(If(layer.XData Is Nothing, i, layer.XData(i))), ToY(v))).ToArray()
                        If points.Length > 1 Then g.DrawLines(New Pen(Chart.ToColor(ds.Item2), layer.LineWidth), points)
                    Next
                Next
                g.ResetClip()
                For Each t In Texts
                    g.DrawString(t.Item3, t.Item4, New SolidBrush(Chart.ToColor(t.Item5)), t.Item1, t.Item2)
                Next
                If Legend IsNot Nothing Then DrawLegend(g)
            End Using
            Return bmp
        End Function

        ''' <summary>Axes without a scale of their own take the range of the data.</summary>
        Private Sub ScaleAxes()
            Dim xs As New List(Of Double), ys As New List(Of Double)
            For Each layer In Layers
                For Each ds In layer.DataSets
                    ys.AddRange(ds.Item1)
                    For i = 0 To ds.Item1.Length - 1
                        xs.Add(If(layer.XData Is Nothing, i, layer.XData(i)))
                    Next
                Next
            Next
            If Not X.Scaled AndAlso xs.Count > 0 Then X.Min = xs.Min() : X.Max = xs.Max()
            If Not Y.Scaled AndAlso ys.Count > 0 Then Y.Min = ys.Min() : Y.Max = ys.Max()
        End Sub

        Private Sub DrawLegend(ByVal g As Graphics)
            Dim font As New Font(Legend.FontName.Replace(" Bold", ""), CSng(Legend.FontSize), If(Legend.FontName.Contains("Bold"), FontStyle.Bold, FontStyle.Regular))
            Dim names = Layers.SelectMany(Function(l) l.DataSets).ToList()
            Dim x = Legend.X
            Dim w = If(Legend.Width > 0, Legend.Width, 0)
            If Chart.Visible(Legend.Back) AndAlso w > 0 Then g.FillRectangle(New SolidBrush(Chart.ToColor(Legend.Back)), Legend.X, Legend.Y, w, font.Height + 4)
            For Each ds In names
                ' Markup tags of the <*...*> form are removed here, whereas ChartDirector reads
                ' them as formatting for the text.
                Dim name = Text.RegularExpressions.Regex.Replace(ds.Item3, "<\*[^*]*\*>", "")
                g.FillRectangle(New SolidBrush(Chart.ToColor(ds.Item2)), x, Legend.Y + 4, 10, 10)
                g.DrawString(name, font, Brushes.Black, x + 12, Legend.Y + 2)
                x += 24 + CInt(g.MeasureString(name, font).Width)
            Next
        End Sub
    End Class

End Namespace
