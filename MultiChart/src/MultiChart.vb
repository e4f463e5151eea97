''' <summary>
''' A Windows Forms control that paints one or more data series as line, bar, area or 3D pie charts,
''' each series a clsChart holding clsPoint2d values kept in ascending X order. Callers fill the
''' public Chart collection with clsChart objects, add points through AddPoint or AddPoints, and set
''' the drawn range with SetDefaultBounds or by assigning MinX, MaxX, MinY and MaxY. On each paint
''' every chart is drawn over the same area in collection order, with its layout derived from the
''' control's current size and the chart's padding percentages. Bar and area drawing records one hit
''' rectangle per point in Mask, and mouse movement turns the rectangle under the cursor into a
''' tooltip built from the mask format and the matching point of the first chart.
''' </summary>
Public Class MultiChart

    ''' <summary>
    ''' One data value: integer X and Y plus two text labels. Bar charts print labelX under each
    ''' bar, and tooltips put labelX in place of '|' in the mask format.
    ''' </summary>
    Public Class clsPoint2d
        Public X As Long = 0
        Public Y As Long = 0
        Public labelX As String = ""
        Public labelY As String = ""
        Public Sub New()
            ' Do nothing.
        End Sub

        Public Sub New(ByVal valX As Integer, ByVal valY As Integer)
            X = valX
            Y = valY
        End Sub

        Public Sub New(ByVal valX As Integer, ByVal valY As Integer, ByVal lblX As String, ByVal lblY As String)
            X = valX
            Y = valY
            labelX = lblX
            labelY = lblY
        End Sub
    End Class

    ''' <summary>
    ''' One data series with its display settings. Every add re-sorts Points and recomputes the Org*
    ''' bounds, but the range OnPaint draws only changes through SetDefaultBounds or direct
    ''' assignment.
    ''' </summary>
    Public Class clsChart

        ''' <summary>
        ''' A 1-based Visual Basic Collection of clsPoint2d. OnPaint and OnMouseMove go by a point's
        ''' position here, so that position decides its slot, its colour and which hit rectangle
        ''' shows its tooltip.
        ''' </summary>
        Public Points As New Collection()

        Public Enum ChartTypes
            [Line]
            Bar
            Area
            Pie3D
        End Enum
        ''' <summary>
        ''' Picks the branch OnPaint takes; Bar and Area share the axis and slot layout and differ
        ''' only in how the slots are filled.
        ''' </summary>
        Public ChartType As ChartTypes = ChartTypes.Line

        Public Enum FillTypes
            [Solid]
            Gradient
            Cylinder
        End Enum
        ''' <summary>
        ''' Read only by the Bar and Area branches; Line and Pie3D ignore it.
        ''' </summary>
        Public FillStyle As FillTypes = FillTypes.Solid


        Public ColorOfAxis As Color = Drawing.Color.DarkBlue
        Public ColorOfGrid As Color = Drawing.Color.LightGray
        Public ColorOfNumbers As Color = Drawing.Color.Gray
        Public ColorOfPoints As Color = Drawing.Color.Blue
        ''' <summary>
        ''' The upper bound is 256, so there are 257 slots. The constructor fills 0 to 255 and
        ''' leaves slot 256 unset. OnPaint indexes this array by point position modulo 256 when
        ''' MultiColor is on, so the colours repeat after 256 points.
        ''' </summary>
        Public ColorOfElement(256) As Color
        Public ColorOfLine As Color = Drawing.Color.Red
        Public ColorOfCurve As Color = Drawing.Color.Green

        ''' <summary>
        ''' Percentages of the control's width and height. With width 400 and the default 5, the
        ''' plot starts 20 pixels in; with height 300 and the default 10, the X axis sits at y =
        ''' 270.
        ''' </summary>
        Public PercentOfPaddingH As Long = 5
        Public PercentOfPaddingV As Long = 10

        ''' <summary>
        ''' All four start at zero, so they must be set before a Line, Bar or Area chart paints.
        ''' </summary>
        Public MinX, MaxX, MinY, MaxY As Double
        ''' <summary>
        ''' OnPaint rounds these with CInt for the axis numbering loops, so each must round to a
        ''' nonzero whole number; 0.4 gives a step of 0 and the loop never ends.
        ''' </summary>
        Public StepX As Double = 1
        Public StepY As Double = 1

        Public ShowAxis As Boolean = True
        Public ShowLabels As Boolean = True
        Public ShowGrid As Boolean = True
        Public ShowPoints As Boolean = True
        Public ShowLines As Boolean = True
        Public ShowCurves As Boolean = True
        ''' <summary>
        ''' When on, point, bar, slice and pie colours come from ColorOfElement by position; when
        ''' off, all use ColorOfPoints.
        ''' </summary>
        Public MultiColor As Boolean = True

        ''' <summary>
        ''' Line charts only: places the points by position at the centres of the bar slots instead
        ''' of by their X values.
        ''' </summary>
        Public DrawBarLike As Boolean = False

        ''' <summary>
        ''' Bounds of the current points, kept by CalculateBounds and copied into the drawn range
        ''' only by SetDefaultBounds.
        ''' </summary>
        Private OrgMinX As Double, OrgMaxX As Double, OrgMinY As Double, OrgMaxY As Double


        Public Sub New()
            For i As Integer = 0 To 255
                ' Each channel is 32 plus a value modulo 192, so it stays within 32 to 223.
                ' Position 0 gives (160, 96, 32) and position 1 gives (173, 121, 92).
                ColorOfElement(i) = Drawing.Color.FromArgb(32 + (128 + i * 13) Mod 192, 32 + (64 + i * 25) Mod 192, 32 + (192 + i * 60) Mod 192)
            Next
        End Sub

        Public Sub AddPoint(ByVal x As Integer, ByVal y As Integer)
            ' The insert position is found before the new point exists, so the point lands after
            ' any points with the same X.
            Me.Points.Add(New MultiChart.clsPoint2d(x, y), , InsertIndex(x))
            Me.SortPoints()
            Me.CalculateBounds()
        End Sub

        Public Sub AddPoint(ByVal x As Integer, ByVal y As Integer, ByVal id As String)
            ' A Collection key that is already in use makes Add throw; the catch then adds the
            ' same point without a key, so the add still happens and the point simply cannot be
            ' fetched by id.
            Try
                Me.Points.Add(New MultiChart.clsPoint2d(x, y), id, InsertIndex(x))
            Catch ex As Exception
                Me.Points.Add(New MultiChart.clsPoint2d(x, y), , InsertIndex(x))
            End Try
            Me.SortPoints()
            Me.CalculateBounds()
        End Sub

        Public Sub AddPoint(ByVal x As Integer, ByVal y As Integer, ByVal lblX As String, ByVal lblY As String)
            Me.Points.Add(New MultiChart.clsPoint2d(x, y, lblX, lblY), , InsertIndex(x))
            Me.SortPoints()
            Me.CalculateBounds()
        End Sub

        Public Sub AddPoint(ByVal x As Integer, ByVal y As Integer, ByVal lblX As String, ByVal lblY As String, ByVal id As String)
            Try
                Me.Points.Add(New MultiChart.clsPoint2d(x, y, lblX, lblY), id, InsertIndex(x))
            Catch ex As Exception
                Me.Points.Add(New MultiChart.clsPoint2d(x, y, lblX, lblY), , InsertIndex(x))
            End Try
            Me.SortPoints()
            Me.CalculateBounds()
        End Sub

        ''' <summary>
        ''' Removing item 1 shifts the rest down, so the loop ends when the collection is empty. The
        ''' Org* bounds and the drawn range keep their values until the next add and
        ''' SetDefaultBounds.
        ''' </summary>
        Public Sub Clear()
            While Me.Points.Count <> 0
                Me.Points.Remove(1)
            End While
        End Sub

        ''' <summary>
        ''' The given objects are added without keys and are not copied, each in its place by X.
        ''' </summary>
        Public Sub AddPoints(ByVal pnts As Collection)
            Dim i As Integer
            Dim p As New MultiChart.clsPoint2d()
            ' An empty collection adds nothing and skips the sort and the bound update.
            If (pnts.Count <> 0) Then
                For i = 1 To pnts.Count()
                    ' Each item must be a clsPoint2d; any other item makes CType throw, and points
                    ' added before it stay in the chart.
                    p = CType(pnts(i), MultiChart.clsPoint2d)
                    Me.Points.Add(p, , InsertIndex(p.X))
                Next
                Me.SortPoints()
                Me.CalculateBounds()
            End If
        End Sub

        ''' <summary>
        ''' Copies the bounds computed from the current points into the visible range and replaces
        ''' any range set by hand. Where all points share one X or one Y, the range reaches one
        ''' below it, so that OnPaint does not divide by zero.
        ''' </summary>
        Public Sub SetDefaultBounds()
            Me.MinX = Me.OrgMinX
            Me.MaxX = Me.OrgMaxX
            Me.MinY = Me.OrgMinY
            Me.MaxY = Me.OrgMaxY
            If Me.MinX = Me.MaxX Then Me.MinX = Me.MaxX - 1
            If Me.MinY = Me.MaxY Then Me.MinY = Me.MaxY - 1
        End Sub

        ''' <summary>
        ''' The position of the first point with an X greater than x, where a point at x goes to
        ''' keep the points sorted by X; Nothing, which adds it at the end, when there is none.
        ''' </summary>
        Private Function InsertIndex(ByVal x As Long) As Object
            ' Points at X 1, 3, 3, 5 and a new X of 3 give position 4, placing it after both
            ' existing 3s and before the 5.
            For i As Integer = 1 To Me.Points.Count
                If CType(Me.Points(i), MultiChart.clsPoint2d).X > x Then Return i
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Bubble sort by X, ascending. A swap exchanges the X, Y and label values between the two
        ''' point objects and leaves the objects where they are. The adds put each point in its
        ''' place by X, so nothing is swapped unless a point's X was changed afterwards.
        ''' </summary>
        Private Sub SortPoints()
            Dim i As Integer
            Dim j As Integer
            Dim tmp As New MultiChart.clsPoint2d()
            Dim p1 As New MultiChart.clsPoint2d()
            Dim p2 As New MultiChart.clsPoint2d()
            ' After pass j the largest j X values sit at the end, so each pass compares one pair
            ' fewer.
            For j = 1 To Me.Points.Count()
                For i = 1 To Me.Points.Count() - j Step 1
                    p1 = CType(Me.Points(i), MultiChart.clsPoint2d)
                    p2 = CType(Me.Points(i + 1), MultiChart.clsPoint2d)
                    If p1.X > p2.X Then
                        tmp.X = p1.X
                        p1.X = p2.X
                        p2.X = tmp.X
                        tmp.Y = p1.Y
                        p1.Y = p2.Y
                        p2.Y = tmp.Y

                        Dim t As String
                        t = p1.labelX
                        p1.labelX = p2.labelX
                        p2.labelX = t
                        t = p1.labelY
                        p1.labelY = p2.labelY
                        p2.labelY = t
                    End If
                Next
            Next
        End Sub

        ''' <summary>
        ''' Only the Org* bounds are updated here. MinX, MaxX, MinY and MaxY change only through
        ''' SetDefaultBounds or direct assignment. OnPaint divides by MaxX - MinX and MaxY - MinY,
        ''' so those pairs must differ before painting; SetDefaultBounds makes them differ.
        ''' </summary>
        Private Sub CalculateBounds()
            If (Me.Points.Count <> 0) Then
                ' Each bound starts beyond the other side, so the first point sets all four.
                Me.OrgMinX = 999999999
                Me.OrgMaxX = -999999999
                Me.OrgMinY = 999999999
                Me.OrgMaxY = -999999999
                For i As Integer = 1 To Me.Points.Count()
                    Me.OrgMinX = Math.Min(Me.OrgMinX, CType(Me.Points(i), MultiChart.clsPoint2d).X)
                    Me.OrgMaxX = Math.Max(Me.OrgMaxX, CType(Me.Points(i), MultiChart.clsPoint2d).X)
                    Me.OrgMinY = Math.Min(Me.OrgMinY, CType(Me.Points(i), MultiChart.clsPoint2d).Y)
                    Me.OrgMaxY = Math.Max(Me.OrgMaxY, CType(Me.Points(i), MultiChart.clsPoint2d).Y)
                Next
            Else
                ' With no points all four are zero, and SetDefaultBounds then gives the ranges -1
                ' to 0.
                Me.OrgMinX = 0
                Me.OrgMaxX = 0
                Me.OrgMinY = 0
                Me.OrgMaxY = 0
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Used by the designer: MyClass.New runs this class's parameterless constructor, then the
    ''' control joins the container so the container disposes it.
    ''' </summary>
    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        Container.Add(Me)
    End Sub

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        ' With double buffering and all painting done in OnPaint, each repaint draws into a buffer
        ' first, which keeps the many per-pixel gradient lines from flickering.
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        ' Lets BackColor carry an alpha value, so the parent can show through behind the charts.
        Me.SetStyle(ControlStyles.SupportsTransparentBackColor, True)

        'Dynamically add legend
        With Me.myLegend
            ' The legend starts hidden at the top left, 140 by 20; OnPaint sets its visibility
            ' from ShowLegend on every paint.
            .Name = "myLegend"
            .Location = New System.Drawing.Point(0, 0)
            .Size = New System.Drawing.Size(140, 20)
            .Visible = False
        End With
        Me.Controls.Add(Me.myLegend)

    End Sub

    ''' <summary>
    ''' clsChart objects, painted in collection order so later charts cover earlier ones.
    ''' OnMouseMove reads its tooltips from the first item only.
    ''' </summary>
    Public Chart As New Collection()
    ''' <summary>
    ''' Shared by all MultiChart instances, so with several controls these hold the size of
    ''' whichever was last created, resized or painted with charts.
    ''' </summary>
    Public Shared gChartWidth As Integer
    Public Shared gChartHeight As Integer

    ''' <summary>
    ''' Hit rectangles as Rectangle values, one per point of the last Bar or Area chart painted, in
    ''' point order; OnMouseMove relies on the k-th rectangle matching the k-th point.
    ''' </summary>
    Private Mask As New Collection()

    Private blnShowLegend As Boolean = False
    Public myLegend As New Legend()

    ''' <summary>
    ''' '|' is replaced by the point's labelX and '#' by its Y, so "Jan" and 42 give "Jan --&gt;
    ''' 42". The labelX replacement runs first, so a '#' inside a label is replaced by Y as well.
    ''' </summary>
    Private strMaskFormat As String = "| --> #" ' # and | are mandatory.
    Public Sub SetMaskFormat(ByVal MaskFormat As String)
        Me.strMaskFormat = MaskFormat
    End Sub

    ''' <summary>
    ''' Setting this does not repaint; the legend appears or hides at the next paint.
    ''' </summary>
    Public Property ShowLegend() As Boolean
        Get
            Return Me.blnShowLegend
        End Get
        Set(ByVal Value As Boolean)
            Me.blnShowLegend = Value
        End Set
    End Property

    Protected Overrides Sub OnCreateControl()
        ' Records the size once the control exists, before any paint or resize has done so.
        Me.gChartWidth = Me.Width
        Me.gChartHeight = Me.Height
    End Sub


    ''' <summary>
    ''' For each chart with points, data values map into a plot box inside the padding: across from
    ''' PercentOfPaddingH percent of the width over (100 - 1.5 × PercentOfPaddingH) percent of it,
    ''' and down from MaxY near the top to MinY just above the X axis. A control height of zero
    ''' gives a font size of zero, which the Font constructor rejects.
    ''' </summary>
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim i As Integer
        Dim p As Color
        Dim curChart As New MultiChart.clsChart()
        Dim points(1) As MultiChart.clsPoint2d, cntCharts As Integer
        Dim curvePoints(0) As PointF
        Dim ctrH As Integer = Me.Width, ctrV As Integer = Me.Height
        Dim pth As Integer
        Dim w As Integer, h As Integer, R As Integer
        Dim b As Integer, g As Integer
        Dim p1 As Integer, p2 As Integer, p3 As Integer, p4 As Integer
        Dim ix As Integer
        ' Pen width for axes and lines. It stays 1 unless a Line chart earlier in this paint sets
        ' it, and the Bar and Area axis uses whatever value it has then.
        pth = 1
        ' DrawPie3D reads this visibility to move the pie right of the legend, so it must be set
        ' before the charts are drawn.
        myLegend.Visible = blnShowLegend
        If (Me.Chart.Count <> 0) Then
            For cntCharts = 1 To Me.Chart.Count()
                curChart = CType(Me.Chart(cntCharts), MultiChart.clsChart)
                If (curChart.Points.Count <> 0) Then
                    Select Case curChart.ChartType
                        Case MultiChart.clsChart.ChartTypes.Line
                            If curChart.ShowAxis Then 'Drawing axis
                                ' The X axis runs at (100 - PercentOfPaddingV) percent of the
                                ' height from three quarters of the left padding to the right
                                ' edge; the Y axis runs at the full left padding from the top to
                                ' just below the X axis, so the two cross.
                                e.Graphics.DrawLine(New Pen(curChart.ColorOfAxis), New Point(CInt(ctrH * (curChart.PercentOfPaddingH * 0.75 / 100)), CInt(ctrV * ((100 - curChart.PercentOfPaddingV) / 100))), New Point(ctrH, CInt(ctrV * ((100 - curChart.PercentOfPaddingV) / 100))))
                                e.Graphics.DrawLine(New Pen(curChart.ColorOfAxis), New Point(CInt(ctrH * (curChart.PercentOfPaddingH / 100)), 0), New Point(CInt(ctrH * (curChart.PercentOfPaddingH / 100)), CInt(ctrV * ((100 - curChart.PercentOfPaddingV * 0.75) / 100))))
                                ' Ticks run from the rounded MinX to the rounded MaxX in whole
                                ' steps, so a fractional range is drawn at the nearest whole
                                ' numbers.
                                For i = CInt(curChart.MinX) To CInt(curChart.MaxX) Step CInt(curChart.StepX) 'drawing X axis numbering
                                    ' The font size is 1/30 of the height above the axis: 300 high
                                    ' with padding 10 gives 9 points. A label is shifted left by
                                    ' half its character count times that size, so with width 400,
                                    ' padding 5, range 0 to 10, "5" starts at 205 - 4.5 = 200.5.
                                    e.Graphics.DrawString(CInt(i).ToString, New Font("Times New Roman", ctrV * (100 - curChart.PercentOfPaddingV) / 3000), New SolidBrush(curChart.ColorOfNumbers), CSng(ctrH * (curChart.PercentOfPaddingH / 100) + ((i - curChart.MinX) / (curChart.MaxX - curChart.MinX) * ctrH * (100 - (curChart.PercentOfPaddingH * 1.5)) / 100) - CInt(i).ToString.Length * (ctrV * (100 - curChart.PercentOfPaddingV) / 3000) / 2), CSng(ctrV * (100 - curChart.PercentOfPaddingV / 1.5) / 100))
                                    ' No grid line at the first tick, where it would lie on the Y
                                    ' axis.
                                    If curChart.ShowGrid And i > curChart.MinX Then
                                        e.Graphics.DrawLine(New Pen(curChart.ColorOfGrid), New Point(CInt(ctrH * (curChart.PercentOfPaddingH / 100) + ((i - curChart.MinX) / (curChart.MaxX - curChart.MinX) * ctrH * (100 - (curChart.PercentOfPaddingH * 1.5)) / 100)), CInt(ctrV * curChart.PercentOfPaddingV / 1.5 / 100)), New Point(CInt(ctrH * (curChart.PercentOfPaddingH / 100) + ((i - curChart.MinX) / (curChart.MaxX - curChart.MinX) * ctrH * (100 - (curChart.PercentOfPaddingH * 1.5)) / 100)), CInt(ctrV * (100 - curChart.PercentOfPaddingV) / 100)))
                                    End If
                                Next

                                For i = CInt(curChart.MinY) To CInt(curChart.MaxY) Step CInt(curChart.StepY) 'drawing Y axis numbering
                                    ' Y labels start at the left edge; their vertical offset uses
                                    ' half the top padding, so the text sits near the height of
                                    ' the data it names.
                                    e.Graphics.DrawString(CInt(i).ToString, New Font("Times New Roman", ctrV * (100 - curChart.PercentOfPaddingV) / 3000), New SolidBrush(curChart.ColorOfNumbers), CSng(0), CSng(ctrV * (curChart.PercentOfPaddingV / 2 / 100) + ((curChart.MaxY - i) / (curChart.MaxY - curChart.MinY) * ctrV * ((100 - (curChart.PercentOfPaddingV * 1.7)) / 100))))
                                    If curChart.ShowGrid And i > curChart.MinY Then
                                        e.Graphics.DrawLine(New Pen(curChart.ColorOfGrid), New Point(CInt(ctrH * curChart.PercentOfPaddingH / 100 + 1), CInt(ctrV * (curChart.PercentOfPaddingV / 1.42 / 100) + ((curChart.MaxY - i) / (curChart.MaxY - curChart.MinY) * ctrV * ((100 - (curChart.PercentOfPaddingV * 1.7)) / 100)))), New Point(CInt(ctrH * (100 - (curChart.PercentOfPaddingH / 2)) / 100), CInt(ctrV * (curChart.PercentOfPaddingV / 1.42 / 100) + ((curChart.MaxY - i) / (curChart.MaxY - curChart.MinY) * ctrV * ((100 - (curChart.PercentOfPaddingV * 1.7)) / 100)))))
                                    End If
                                Next
                            End If
                            ' The branch only runs with at least one point, so the upper bound is
                            ' never negative.
                            ReDim curvePoints(curChart.Points.Count - 1)
                            For i = 1 To curChart.Points.Count ' drawing a polyline
                                points(0) = CType(curChart.Points(i), MultiChart.clsPoint2d)
                                If curChart.DrawBarLike Then
                                    ' Point i takes slot i - 1 of Count, shifted by a quarter of a
                                    ' bar slot plus one pixel, which is the middle of the bar a
                                    ' Bar chart would draw there.
                                    curvePoints(i - 1).X = CSng(ctrH * (curChart.PercentOfPaddingH / 100) + (((i - 1) / curChart.Points.Count()) * ctrH * (100 - curChart.PercentOfPaddingH * 1.5) / 100) + ctrH * (100 - curChart.PercentOfPaddingH) / 100 / curChart.Points.Count / 4 + 1)
                                Else
                                    ' Uses X - MinX as the fraction of the range. For example,
                                    ' width 400, PercentOfPaddingH 5, MinX 0, MaxX 10 and X = 5
                                    ' give 20 + 0.5 * 370 + 1 = 206.
                                    curvePoints(i - 1).X = CSng(ctrH * (curChart.PercentOfPaddingH / 100) + (((points(0).X - curChart.MinX) / (curChart.MaxX - curChart.MinX)) * ctrH * ((100 - curChart.PercentOfPaddingH * 1.5) / 100)) + 1)
                                End If
                                ' With height 300 and padding 10, the top offset is 300 × 10 / 1.4
                                ' / 100 ≈ 21.4 and the span is 300 × 0.83 = 249, so MaxY lands at
                                ' about 20.4 and MinY at about 269.4, one pixel above the axis at
                                ' 270.
                                curvePoints(i - 1).Y = CSng(ctrV * (curChart.PercentOfPaddingV / 1.4 / 100) + ((curChart.MaxY - points(0).Y) / (curChart.MaxY - curChart.MinY) * ctrV * (100 - curChart.PercentOfPaddingV * 1.7) / 100) - 1)
                            Next
                            ' 1/200 of the height above the axis: 300 high with padding 10 gives
                            ' 1.35, rounded to 1; heights under about 167 round down to 0.
                            pth = CInt(ctrV * (100 - curChart.PercentOfPaddingV) / 100 / 200)
                            If curChart.ShowPoints Then
                                For i = 0 To UBound(curvePoints)
                                    If curChart.MultiColor Then
                                        p = curChart.ColorOfElement(i Mod 256)
                                    Else
                                        p = curChart.ColorOfPoints
                                    End If
                                    ' The dot's diameter is 2 × pth + 2, 4 pixels when pth is 1,
                                    ' centred on the point.
                                    e.Graphics.FillEllipse(New SolidBrush(p), New Rectangle(CInt(curvePoints(i).X - (((pth * 2) + 2) / 2)), CInt(curvePoints(i).Y - ((pth * 2) + 2) / 2), (pth * 2) + 2, (pth * 2) + 2))
                                Next
                            End If
                            ' UBound above 0 means at least two points, the least a segment needs.
                            If curChart.ShowLines And UBound(curvePoints) > 0 Then
                                For i = 0 To UBound(curvePoints) - 1
                                    e.Graphics.DrawLine(New Pen(curChart.ColorOfLine, pth), New Point(CInt(curvePoints(i).X), CInt(curvePoints(i).Y)), New Point(CInt(curvePoints(i + 1).X), CInt(curvePoints(i + 1).Y)))
                                Next
                            End If
                            If curChart.ShowCurves And UBound(curvePoints) > 0 Then
                                ' A cardinal spline through every point, drawn over the straight
                                ' segments when both are on.
                                e.Graphics.DrawCurve(New Pen(curChart.ColorOfCurve, pth), curvePoints)
                            End If


                        Case MultiChart.clsChart.ChartTypes.Pie3D
                            ' The pie uses only Y values and colours; axes, bounds and steps play
                            ' no part.
                            DrawPie3D(e.Graphics, curChart, ctrH, ctrV)

                        Case MultiChart.clsChart.ChartTypes.Bar, MultiChart.clsChart.ChartTypes.Area
                            'Draw axis
                            If curChart.ShowAxis Then 'Drawing axis
                                ' This axis uses pth, while the Line branch draws its axis with a
                                ' one-pixel pen.
                                e.Graphics.DrawLine(New Pen(curChart.ColorOfAxis, pth), New Point(CInt(ctrH * (curChart.PercentOfPaddingH * 0.75 / 100)), CInt(ctrV * ((100 - curChart.PercentOfPaddingV) / 100))), New Point(ctrH, CInt(ctrV * ((100 - curChart.PercentOfPaddingV) / 100))))
                                e.Graphics.DrawLine(New Pen(curChart.ColorOfAxis), New Point(CInt(ctrH * (curChart.PercentOfPaddingH / 100)), 0), New Point(CInt(ctrH * (curChart.PercentOfPaddingH / 100)), CInt(ctrV * ((100 - curChart.PercentOfPaddingV * 0.75) / 100))))
                                If curChart.ShowLabels Then
                                    For i = 1 To curChart.Points.Count() 'drawing X axis numbering
                                        ' Each label starts at one and a half left paddings plus
                                        ' its slot offset and moves left by half its length times
                                        ' 1/40 of the height above the axis.
                                        e.Graphics.DrawString(CType(curChart.Points(i), MultiChart.clsPoint2d).labelX.ToString, New Font("Times New Roman", ctrV * (100 - curChart.PercentOfPaddingV) / 3000), New SolidBrush(curChart.ColorOfNumbers), CSng(ctrH * (curChart.PercentOfPaddingH * 1.5 / 100) + (((i - 1) / curChart.Points.Count) * ctrH * (100 - (curChart.PercentOfPaddingH * 1.5)) / 100) - CType(curChart.Points(i), MultiChart.clsPoint2d).labelX.ToString.Length * (ctrV * (100 - curChart.PercentOfPaddingV) / 4000) / 2), CSng(ctrV * (100 - curChart.PercentOfPaddingV / 1.5) / 100))
                                    Next
                                End If

                                For i = CInt(curChart.MinY) To CInt(curChart.MaxY) Step CInt(curChart.StepY) 'drawing Y axis numbering
                                    e.Graphics.DrawString(i.ToString, New Font("Times New Roman", ctrV * (100 - curChart.PercentOfPaddingV) / 3000), New SolidBrush(curChart.ColorOfNumbers), CSng(0), CSng(ctrV * (curChart.PercentOfPaddingV / 2 / 100) + ((curChart.MaxY - i) / (curChart.MaxY - curChart.MinY) * ctrV * ((100 - (curChart.PercentOfPaddingV * 1.7)) / 100))))
                                    If curChart.ShowGrid And i > curChart.MinY Then
                                        e.Graphics.DrawLine(New Pen(curChart.ColorOfGrid), New Point(CInt(ctrH * curChart.PercentOfPaddingH / 100 + 1), CInt(ctrV * (curChart.PercentOfPaddingV / 1.42 / 100) + ((curChart.MaxY - i) / (curChart.MaxY - curChart.MinY) * ctrV * ((100 - (curChart.PercentOfPaddingV * 1.7)) / 100)))), New Point(CInt(ctrH * (100 - (curChart.PercentOfPaddingH / 2)) / 100), CInt(ctrV * (curChart.PercentOfPaddingV / 1.42 / 100) + ((curChart.MaxY - i) / (curChart.MaxY - curChart.MinY) * ctrV * ((100 - (curChart.PercentOfPaddingV * 1.7)) / 100)))))
                                    End If

                                Next

                            End If

                            'Fill data points and labels
                            ReDim curvePoints(curChart.Points.Count - 1)
                            For i = 1 To curChart.Points.Count
                                points(0) = CType(curChart.Points(i), MultiChart.clsPoint2d)
                                ' Slots are equal shares of the plot width by position, ignoring
                                ' X: width 400, padding 5 and four points give slot starts 20,
                                ' 112.5, 205 and 297.5.
                                curvePoints(i - 1).X = CSng(ctrH * (curChart.PercentOfPaddingH / 100) + (((i - 1) / curChart.Points.Count()) * ctrH * (100 - (curChart.PercentOfPaddingH * 1.5)) / 100))
                                curvePoints(i - 1).Y = CSng(ctrV * (curChart.PercentOfPaddingV / 1.4 / 100) + ((curChart.MaxY - points(0).Y) / (curChart.MaxY - curChart.MinY) * ctrV * (100 - curChart.PercentOfPaddingV * 1.7) / 100))
                            Next


                            'drawing bars region
                            While Me.Mask.Count <> 0
                                ' Cleared for every Bar or Area chart, so only the last such chart
                                ' keeps its rectangles; Line and Pie3D charts leave Mask as it
                                ' was.
                                Me.Mask.Remove(1)
                            End While
                            If curChart.ChartType = MultiChart.clsChart.ChartTypes.Area Then
                                DrawArea(e.Graphics, curChart, curvePoints, ctrH, ctrV)
                                ' Ends work on this chart and moves on to the next one, skipping
                                ' the bar loop below.
                                Continue For
                            End If
                            For i = 0 To UBound(curvePoints)
                                If curChart.MultiColor Then
                                    p = curChart.ColorOfElement(i Mod 256)
                                Else
                                    p = curChart.ColorOfPoints
                                End If
                                ' Width 400, height 300, paddings 5 and 10 and four points: the
                                ' first bar gets p1 = 21, p2 = CInt(68.5) = 68 by
                                ' round-half-to-even, p4 = 269, and for Y = MaxY p3 = 21, so w =
                                ' 47 and h = 248.
                                p1 = CInt(curvePoints(i).X + 1)
                                p2 = CInt(p1 + ctrH * (100 - curChart.PercentOfPaddingH) / 100 / curChart.Points.Count / 2)
                                p3 = CInt(curvePoints(i).Y)
                                p4 = CInt(ctrV * ((100 - curChart.PercentOfPaddingV) / 100) - 1)
                                w = p2 - p1
                                h = p4 - p3
                                ' Added in point order so that the k-th rectangle stands for the
                                ' k-th point in OnMouseMove.
                                Me.Mask.Add(New Rectangle(p1, p3, w, h))
                                Select Case curChart.FillStyle
                                    Case MultiChart.clsChart.FillTypes.Solid
                                        ' The extra pixel in each direction closes the gap to the
                                        ' next bar's edge and to the axis line.
                                        e.Graphics.FillRectangle(New SolidBrush(p), New Rectangle(p1, p3, w + 1, h + 1))
                                    Case MultiChart.clsChart.FillTypes.Gradient
                                        For ix = p1 To p2
                                            ' Each pixel column runs from half the channel value
                                            ' at the left edge to half plus 128 at the right; red
                                            ' 160 goes from 80 to 208. The And 255 wraps any sum
                                            ' above 255 back into range.
                                            e.Graphics.DrawLine(New Pen(Color.FromArgb(CInt(CLng(p.R / 2 + (ix - p1) / w * 128) And 255), CInt(CLng(p.G / 2 + (ix - p1) / w * 128) And 255), CInt(CLng(p.B / 2 + (ix - p1) / w * 128) And 255)), 1), ix, p3, ix, p4)
                                        Next
                                    Case MultiChart.clsChart.FillTypes.Cylinder
                                        ' Three quarters of each channel is the darkest tone; red
                                        ' 160 becomes 120.
                                        R = CInt(p.R / 4 * 3)
                                        g = CInt(p.G / 4 * 3)
                                        b = CInt(p.B / 4 * 3)
                                        For ix = p1 To CInt(p1 + (p2 - p1) / 2)
                                            ' Brightness climbs from the left edge toward the
                                            ' middle and stops rising 64 above the base tone,
                                            ' reached at about 43 percent of the width. Any
                                            ' channel up to 255 gives at most 191 + 64 = 255, so
                                            ' the value stays valid.
                                            e.Graphics.DrawLine(New Pen(Color.FromArgb(CInt(Math.Min(R + (ix - p1) / w * 150, R + 64)), CInt(Math.Min(g + (ix - p1) / w * 150, g + 64)), CInt(Math.Min(b + (ix - p1) / w * 150, b + 64))), 1), ix, p3, ix, p4)
                                        Next
                                        ' Carries on from the column after the first loop's last
                                        ' one, mirroring the shading so the right half darkens
                                        ' toward the edge.
                                        For ix = ix To p2
                                            e.Graphics.DrawLine(New Pen(Color.FromArgb(CInt(Math.Min(R + (p2 - ix) / w * 150, R + 64)), CInt(Math.Min(g + (p2 - ix) / w * 150, g + 64)), CInt(Math.Min(b + (p2 - ix) / w * 150, b + 64))), 1), ix, p3, ix, p4)
                                        Next

                                End Select
                            Next
                    End Select
                End If
            Next

            ' Updated only when at least one chart exists.
            Me.gChartWidth = Me.Width
            Me.gChartHeight = Me.Height
        End If
    End Sub

    ''' <summary>
    ''' Area chart: the points stand at the centres of the bar slots, as a bar chart with the same
    ''' points places them, and each point fills its own slice under the line that joins them, in
    ''' its own colour when MultiColor is on. Each slice is also a tooltip region.
    ''' </summary>
    Private Sub DrawArea(ByVal g As Graphics, ByVal curChart As MultiChart.clsChart, ByVal curvePoints() As PointF, ByVal ctrH As Integer, ByVal ctrV As Integer)
        Dim i As Integer
        Dim p As Color
        Dim intCount As Integer = curvePoints.Length
        ' The base line is one pixel above the X axis, as for bars.
        Dim sngBase As Single = CSng(ctrV * ((100 - curChart.PercentOfPaddingV) / 100) - 1)
        ' Slot width from the padding: width 400, padding 5 and four points give 95, so a quarter
        ' slot is 23.75.
        Dim sngSlot As Single = CSng(ctrH * (100 - curChart.PercentOfPaddingH) / 100 / intCount)
        Dim tops(intCount - 1) As PointF
        Dim pntLeft As PointF, pntRight As PointF
        Dim rctSlice As RectangleF

        For i = 0 To intCount - 1
            ' The first top sits at 20 + 1 + 23.75 = 44.75 in that example, close to the middle of
            ' the bar spanning 21 to 68.
            tops(i) = New PointF(curvePoints(i).X + 1 + sngSlot / 4, curvePoints(i).Y)
        Next
        For i = 0 To intCount - 1
            If curChart.MultiColor Then
                p = curChart.ColorOfElement(i Mod 256)
            Else
                p = curChart.ColorOfPoints
            End If
            ' A slice reaches halfway to each neighbour; the first and last end at their point.
            pntLeft = tops(i)
            pntRight = tops(i)
            ' Neighbouring slices share the midpoint between their tops, so the slices meet
            ' without gaps.
            If i > 0 Then pntLeft = New PointF((tops(i - 1).X + tops(i).X) / 2, (tops(i - 1).Y + tops(i).Y) / 2)
            If i < intCount - 1 Then pntRight = New PointF((tops(i + 1).X + tops(i).X) / 2, (tops(i + 1).Y + tops(i).Y) / 2)
            Dim pntSlice() As PointF = {New PointF(pntLeft.X, sngBase), pntLeft, tops(i), pntRight, New PointF(pntRight.X, sngBase)}
            ' The width is at least one pixel so that a single-point slice still has a usable
            ' rectangle for the gradient brush.
            rctSlice = RectangleF.FromLTRB(pntLeft.X, Math.Min(tops(i).Y, Math.Min(pntLeft.Y, pntRight.Y)), Math.Max(pntRight.X, pntLeft.X + 1), sngBase)
            ' The gradient rectangle reaches one pixel above and below the slice so its top and
            ' base fall inside the brush. The pale end is three quarters of the way to white: red
            ' 160 becomes 40 + 191 = 231.
            Select Case curChart.FillStyle
                Case MultiChart.clsChart.FillTypes.Solid
                    g.FillPolygon(New SolidBrush(p), pntSlice)
                Case Else
                    ' Gradient and Cylinder both shade from the colour at the top to a pale one at
                    ' the base.
                    g.FillPolygon(New Drawing2D.LinearGradientBrush(New RectangleF(rctSlice.X, rctSlice.Y - 1, rctSlice.Width, rctSlice.Height + 2), p, Color.FromArgb(p.R \ 4 + 191, p.G \ 4 + 191, p.B \ 4 + 191), Drawing2D.LinearGradientMode.Vertical), pntSlice)
            End Select
            ' One rectangle per point in point order, matching the bar layout that OnMouseMove
            ' expects.
            Me.Mask.Add(Rectangle.Round(rctSlice))
        Next
        If curChart.ShowLines And intCount > 1 Then
            ' The joining line runs through the tops only, drawn with a one-pixel pen.
            g.DrawLines(New Pen(curChart.ColorOfLine), tops)
        End If
    End Sub

    ''' <summary>
    ''' Pie chart with depth: one slice per point, its angle in proportion to the point's Y, drawn
    ''' right of the legend. Points with no positive Y get no slice.
    ''' </summary>
    Private Sub DrawPie3D(ByVal g As Graphics, ByVal curChart As MultiChart.clsChart, ByVal ctrH As Integer, ByVal ctrV As Integer)
        Dim i As Integer, k As Integer
        Dim p As Color
        Dim dblTotal As Double = 0
        Dim sngStart As Single
        Dim sngSweep As Single
        ' Height 300 with padding 10 gives a top of 30, a drawable height of 240, a depth of 30
        ' and an ellipse 210 high.
        Dim intLeft As Integer = CInt(ctrH * curChart.PercentOfPaddingH / 100)
        Dim intTop As Integer = CInt(ctrV * curChart.PercentOfPaddingV / 100)
        Dim intWidth As Integer, intHeight As Integer, intDepth As Integer

        ' With the legend at its starting place its Right is 140, so at width 400 and padding 5
        ' the pie starts at 160 and is 220 wide.
        If Me.myLegend.Visible Then intLeft += Me.myLegend.Right
        intWidth = Math.Max(ctrH - intLeft - CInt(ctrH * curChart.PercentOfPaddingH / 100), 10)
        intHeight = Math.Max(ctrV - 2 * intTop, 10)
        intDepth = intHeight \ 8
        intHeight -= intDepth

        For i = 1 To curChart.Points.Count
            ' Negative Y values count as zero, so they take no angle and leave the others' shares
            ' unchanged.
            dblTotal += Math.Max(CType(curChart.Points(i), MultiChart.clsPoint2d).Y, 0)
        Next
        If dblTotal = 0 Then
            ' With no positive value only an outline in the axis colour is drawn.
            g.DrawEllipse(New Pen(curChart.ColorOfAxis), intLeft, intTop, intWidth, intHeight)
            Exit Sub
        End If

        ' The side is drawn first, from the bottom up in darker colours, then the top.
        For k = intDepth To 0 Step -1
            ' Each layer restarts at -90 degrees, the top of the ellipse, and sweeps clockwise.
            sngStart = -90
            For i = 1 To curChart.Points.Count
                If curChart.MultiColor Then
                    p = curChart.ColorOfElement((i - 1) Mod 256)
                Else
                    p = curChart.ColorOfPoints
                End If
                ' Every layer below the top is drawn at two thirds brightness; the stack of these
                ' shifted layers forms the side wall.
                If k > 0 Then p = Color.FromArgb(p.R * 2 \ 3, p.G * 2 \ 3, p.B * 2 \ 3)
                ' Each point's share of 360 degrees: Y values 1 and 3 give 90 and 270.
                sngSweep = CSng(Math.Max(CType(curChart.Points(i), MultiChart.clsPoint2d).Y, 0) / dblTotal * 360)
                ' The whole pie is filled depth + 1 times, so drawing work grows with the
                ' control's height and the point count.
                If sngSweep > 0 Then g.FillPie(New SolidBrush(p), intLeft, intTop + k, intWidth, intHeight, sngStart, sngSweep)
                sngStart += sngSweep
            Next
        Next
    End Sub

    Protected Overrides Sub OnResize(ByVal eventargs As System.EventArgs)
        Me.gChartWidth = Me.Width
        Me.gChartHeight = Me.Height
        ' Refresh repaints at once, because every coordinate depends on the new Width and Height.
        Me.Refresh()
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As System.Windows.Forms.MouseEventArgs)

        Dim i As Integer
        Dim k As Integer = -1
        Dim p As New MultiChart.clsPoint2d()
        'Search for the bar under the cursor
        If (Me.Mask.Count <> 0) Then
            ' Edges are inclusive and the first match wins, so on a boundary shared by two slices
            ' the earlier point is chosen.
            For i = 1 To Me.Mask.Count()
                If e.X >= CType(Me.Mask(i), Rectangle).X And e.X <= (CType(Me.Mask(i), Rectangle).X + CType(Me.Mask(i), Rectangle).Width) And e.Y >= CType(Me.Mask(i), Rectangle).Y And e.Y <= CType(Me.Mask(i), Rectangle).Y + CType(Me.Mask(i), Rectangle).Height Then
                    k = i
                    Exit For
                End If
            Next
            Try
                If k > 0 Then
                    ' Always reads the first chart's point at the same position; any exception
                    ' here, such as an empty Chart, is caught and leaves the tooltip unchanged.
                    p = CType(CType(Me.Chart(1), clsChart).Points(k), MultiChart.clsPoint2d)
                    Me.ttp_Info.SetToolTip(Me, Me.strMaskFormat.Replace("|", p.labelX).Replace("#", CStr(p.Y)))
                Else
                    ' Leaving every rectangle clears the tooltip.
                    Me.ttp_Info.RemoveAll()
                End If
            Catch
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Removes every chart but leaves Mask and the drawn image in place until the next paint.
    ''' </summary>
    Public Sub Clear()
        While Me.Chart.Count <> 0
            Me.Chart.Remove(1)
        End While
    End Sub

End Class
