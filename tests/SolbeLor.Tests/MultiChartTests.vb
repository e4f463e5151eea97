Imports MultiChart

''' <summary>The chart control draws each chart type from its points, and the legend its entries.</summary>
Public Class MultiChartTests

    ''' <summary>
    ''' Each value becomes a point whose X is its index and whose label is "P" &amp; index. MinY 0
    ''' sets the base of the value axis at zero, and MultiColor gives each point its own colour,
    ''' read back through ColorOfElement.
    ''' </summary>
    Private Function NewChart(ByVal ctType As MultiChart.MultiChart.clsChart.ChartTypes, ByVal ParamArray intValues() As Integer) As MultiChart.MultiChart
        Dim mct As New MultiChart.MultiChart
        mct.Size = New Size(400, 300)
        Dim c As New MultiChart.MultiChart.clsChart
        For i As Integer = 0 To intValues.Length - 1
            c.AddPoint(i, intValues(i), "P" & i, "")
        Next
        c.SetDefaultBounds()
        c.MinY = 0
        c.StepY = 10
        c.ChartType = ctType
        c.MultiColor = True
        ' Element reads mct.Chart(1), so the chart added here is the one every check looks at.
        mct.Chart.Add(c)
        Return mct
    End Function

    Private Function Draw(ByVal ctl As Control) As Bitmap
        ' DrawToBitmap renders the control at its full size into memory, so no window has to be
        ' shown.
        Dim bmp As New Bitmap(ctl.Width, ctl.Height)
        ctl.DrawToBitmap(bmp, New Rectangle(0, 0, ctl.Width, ctl.Height))
        Return bmp
    End Function

    ''' <summary>
    ''' Compares full ARGB values, alpha included, and stops at the first match. A missing colour
    ''' therefore costs a scan of every pixel.
    ''' </summary>
    Private Function Has(ByVal bmp As Bitmap, ByVal clr As Color) As Boolean
        For x As Integer = 0 To bmp.Width - 1
            For y As Integer = 0 To bmp.Height - 1
                If bmp.GetPixel(x, y).ToArgb = clr.ToArgb Then Return True
            Next
        Next
        Return False
    End Function

    Private Function Element(ByVal mct As MultiChart.MultiChart, ByVal i As Integer) As Color
        Return CType(mct.Chart(1), MultiChart.MultiChart.clsChart).ColorOfElement(i)
    End Function

    <Fact>
    Public Sub BarChartDrawsEachBarAndShowsItsValueAsTooltip()
        Dim mct As MultiChart.MultiChart = NewChart(MultiChart.MultiChart.clsChart.ChartTypes.Bar, 10, 40)
        ' In the mask, | stands for the point's label and # for its value, as the expected "P1 =
        ' 40" shows.
        mct.SetMaskFormat("| = #")
        Dim bmp As Bitmap = Draw(mct)
        Assert.True(Has(bmp, Element(mct, 0)))
        Assert.True(Has(bmp, Element(mct, 1)))
        ' The second bar is higher: move the mouse over its lower part.
        mct.GetType().GetMethod("OnMouseMove", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(mct, New Object() {New MouseEventArgs(MouseButtons.None, 0, 230, 250, 0)})
        Dim ttp As ToolTip = CType(mct.GetType().GetProperty("ttp_Info", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(mct, Nothing), ToolTip)
        Assert.Equal("P1 = 40", ttp.GetToolTip(mct))
    End Sub

    <Fact>
    Public Sub LineChartDrawsItsPoints()
        Dim mct As MultiChart.MultiChart = NewChart(MultiChart.MultiChart.clsChart.ChartTypes.Line, 10, 40, 20)
        Dim bmp As Bitmap = Draw(mct)
        ' Element 2 is the third point's colour, so the drawing must reach the last point.
        Assert.True(Has(bmp, Element(mct, 2)))
    End Sub

    ''' <summary>
    ''' X runs from 100 to 110, the points added out of order: each keeps its own values under its
    ''' key and in the caller's objects, and the points and the grid line at X = 105 (halfway, at
    ''' 20 + 0.5 * 370) stand inside the plot.
    ''' </summary>
    <Fact>
    Public Sub LineChartPlacesItsPointsAndGridByXFromMinX()
        Dim mct As New MultiChart.MultiChart
        mct.Size = New Size(400, 300)
        Dim c As New MultiChart.MultiChart.clsChart
        Dim pnts As New Collection
        pnts.Add(New MultiChart.MultiChart.clsPoint2d(110, 20))
        pnts.Add(New MultiChart.MultiChart.clsPoint2d(100, 10))
        ' AddPoints takes the collection's points in its order, 110 before 100, and the keyed
        ' points 105 and 102 follow.
        c.AddPoints(pnts)
        c.AddPoint(105, 15, "middle")
        c.AddPoint(102, 12, "early")
        ' X and Y are compared as Long values, hence 110L and 15L.
        Assert.Equal(110L, CType(pnts(1), MultiChart.MultiChart.clsPoint2d).X)
        Assert.Equal(15L, CType(c.Points("middle"), MultiChart.MultiChart.clsPoint2d).Y)
        c.SetDefaultBounds()
        c.MinY = 0
        mct.Chart.Add(c)
        Dim bmp As Bitmap = Draw(mct)
        For i As Integer = 0 To 3
            Assert.True(Has(bmp, Element(mct, i)))
        Next
        Dim intGrid As Integer = 0
        For y As Integer = 0 To bmp.Height - 1
            ' Pixel column 205 is where X = 105 lands: 20 + (105 - 100) / (110 - 100) * 370 = 205.
            If bmp.GetPixel(205, y).ToArgb = c.ColorOfGrid.ToArgb Then intGrid += 1
        Next
        ' More than 100 grid-coloured pixels in that one column means a vertical line runs there,
        ' not a stray dot.
        Assert.True(intGrid > 100)
    End Sub

    ''' <summary>
    ''' A line chart of one point (one X and one Y value), and a bar chart of more points than there
    ''' are colours, which then repeat.
    ''' </summary>
    <Fact>
    Public Sub ChartsOfOnePointOrOfMoreThan256PointsAreDrawn()
        Dim mct As MultiChart.MultiChart = NewChart(MultiChart.MultiChart.clsChart.ChartTypes.Line, 7)
        CType(mct.Chart(1), MultiChart.MultiChart.clsChart).SetDefaultBounds()
        Assert.True(Has(Draw(mct), Element(mct, 0)))
        ' intValues(257) declares 258 elements, indices 0 to 257, two more than 256.
        Dim intValues(257) As Integer
        For i As Integer = 0 To 257
            intValues(i) = 10
        Next
        mct = NewChart(MultiChart.MultiChart.clsChart.ChartTypes.Bar, intValues)
        Assert.True(Has(Draw(mct), Element(mct, 1)))
    End Sub

    <Fact>
    Public Sub AreaChartFillsASliceOfEachPointInItsColour()
        Dim mct As MultiChart.MultiChart = NewChart(MultiChart.MultiChart.clsChart.ChartTypes.Area, 10, 40, 20)
        CType(mct.Chart(1), MultiChart.MultiChart.clsChart).FillStyle = MultiChart.MultiChart.clsChart.FillTypes.Solid
        Dim bmp As Bitmap = Draw(mct)
        For i As Integer = 0 To 2
            Assert.True(Has(bmp, Element(mct, i)))
        Next
    End Sub

    <Fact>
    Public Sub Pie3DGivesEachPointASliceOfItsShare()
        ' 30 and 10 give shares of 30 / 40 = 0.75 and 10 / 40 = 0.25.
        Dim mct As MultiChart.MultiChart = NewChart(MultiChart.MultiChart.clsChart.ChartTypes.Pie3D, 30, 10)
        Dim bmp As Bitmap = Draw(mct)
        ' The first slice (three quarters) starts at the top and runs clockwise to the left side.
        Assert.Equal(Element(mct, 0).ToArgb, bmp.GetPixel(200, 220).ToArgb)
        ' (150, 100) lies above and left of the middle, in the quarter from the left side to the
        ' top that the first slice leaves to the second.
        Assert.Equal(Element(mct, 1).ToArgb, bmp.GetPixel(150, 100).ToArgb)
    End Sub

    <Fact>
    Public Sub LegendDrawsABoxPerEntryBelowItsHeading()
        Dim lg As New Legend
        lg.Width = 140
        lg.HeadText = "Legend"
        ' VirtualHeight is 200, but with only two entries the built height comes out smaller.
        lg.VirtualHeight = 200
        lg.Legends.Add(New Legend.clsLegend(Color.FromArgb(255, 1, 2, 3), "one"))
        lg.Legends.Add(New Legend.clsLegend(Color.FromArgb(255, 4, 5, 6), "two"))
        lg.BuildLegends()
        Assert.True(lg.Height < 200)
        Dim bmp As Bitmap = Draw(lg)
        Assert.True(Has(bmp, Color.FromArgb(255, 1, 2, 3)))
        Assert.True(Has(bmp, Color.FromArgb(255, 4, 5, 6)))
        ' Clear empties the entries, and BuildLegends has to run again before a drawing shows the
        ' change.
        lg.Clear()
        lg.BuildLegends()
        Assert.False(Has(Draw(lg), Color.FromArgb(255, 4, 5, 6)))
    End Sub

End Class
