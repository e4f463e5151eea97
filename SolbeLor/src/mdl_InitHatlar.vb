' Builds a one-month chart of call cost, total duration or call count for each external line. The
' month comes from dtHatlar_Hat and the measure from gfxHatlar_Hat. InitHatlar_01 runs one
' aggregate query per line in dtsHatlar against sec_log1 and collects one labelled point per line.
' Those points feed an area chart with a colour legend on the passed MultiChart, and a text list
' in lblInfo sized to the number of lines.
Option Explicit On

Imports SolbeLor.mdl_Globals
Imports SolbeLor.mdl_InitDataSets
Imports Microsoft.Data.Odbc

Module mdl_InitHatlar

    ''' <summary>
    ''' Needs dtsHatlar loaded and oc1 usable by ExecuteQuery before the call. Every line in the
    ''' table yields exactly one point, which is 0 when no data is found.
    ''' </summary>
    Public Sub InitHatlar_01(ByRef mctChart As MultiChart.MultiChart, ByRef lblInfoHead As Label, ByRef lblInfo As Label, ByRef lblHead As Label)
        Dim dvHatlar As New DataView(dtsHatlar.Tables(0))
        Dim colItems As New Collection
        Dim ChartDateTime As Date
        Dim YearOfDate As Integer
        Dim MonthOfDate As Integer
        Dim DayInMonth As Integer
        Dim SQLWhereClause As String
        Dim lngValue As Long
        Dim objChart As New MultiChart.MultiChart.clsChart
        Dim objChart2 As New MultiChart.MultiChart.clsChart
        Dim objPoint As New MultiChart.MultiChart.clsPoint2d
        Dim strLegendText As String
        Dim i As Integer
        Dim KayitSayisi As Integer
        Dim strInfoHead As String
        Dim SQLAggregateFunc As String
        Dim odrSQLResult As OdbcDataReader

        '1inci: Yilin hangi ayi
        ChartDateTime = dtHatlar_Hat
        YearOfDate = ChartDateTime.Year
        MonthOfDate = ChartDateTime.Month
        ' The range covers the whole month of the chosen date, so a 30-day month runs from day 1
        ' at 00:00:00 to day 30 at 23:59:59.
        DayInMonth = Date.DaysInMonth(YearOfDate, MonthOfDate)

        Do While colItems.Count
            colItems.Remove(1)
        Loop

        Select Case gfxHatlar_Hat
            Case GraphType.Cost
                ' Yazi baslik
                lblHead.Text = strMonths(MonthOfDate - 1) & " " & CStr(YearOfDate) & " " & myDictionary("Chart Of Call Costs By External Lines (YTL)")
                ' SQL
                SQLAggregateFunc = "SUM(cost)"

            ' callduration is read as hh:mm:ss text: characters 1-2, 4-5 and 7-8 become hours,
            ' minutes and seconds, so "01:30:15" sums as 3600 + 1800 + 15 = 5415 seconds.
            Case GraphType.Duration
                ' Yazi baslik
                lblHead.Text = strMonths(MonthOfDate - 1) & " " & CStr(YearOfDate) & " " & myDictionary("Chart Of Call Durations By External Lines (Hours)")
                ' SQL
                SQLAggregateFunc = "SUM(" & strSQLSubString & "(callduration, 1, 2) * 3600 + " & strSQLSubString & "(callduration, 4, 2) * 60 + " & strSQLSubString & "(callduration, 7, 2))"

            Case GraphType.Amount
                ' Yazi baslik
                lblHead.Text = strMonths(MonthOfDate - 1) & " " & CStr(YearOfDate) & " " & myDictionary("Chart Of Number of Calls By External Lines")
                ' SQL
                SQLAggregateFunc = "COUNT(*)"
        End Select

        ' The sort fixes the bar order and each point's X index, so lines appear by name and then
        ' by trunk.
        dvHatlar.Sort = "tnk_name, tnk_trunk"
        For i = 0 To dvHatlar.Count - 1
            ' Quotes in the trunk value are doubled so the value stays inside the SQL string
            ' literal.
            odrSQLResult = ExecuteQuery("SELECT " & SQLAggregateFunc & " FROM sec_log1 WHERE trunk = '" & Replace(dvHatlar(i).Item("tnk_trunk") & "", "'", "''") & "' AND calldatetime BETWEEN '" & Format$(DateSerial(YearOfDate, MonthOfDate, 1), "yyyy-MM-dd") & " 00:00:00' AND '" & Format$(DateSerial(YearOfDate, MonthOfDate, DayInMonth), "yyyy-MM-dd") & " 23:59:59'", oc1)
            If Not IsNothing(odrSQLResult) Then
                odrSQLResult.Read()
                ' A line with no calls in the month gets NULL from SUM, which fails IsNumeric and
                ' falls through to 0.
                If IsNumeric(odrSQLResult(0)) Then
                    Select Case gfxHatlar_Hat
                        Case GraphType.Cost
                            lngValue = ValInvariant(odrSQLResult(0))
                        Case GraphType.Duration
                            ' Seconds become whole hours on assignment to the Long, so 8100
                            ' seconds is 2.25 hours and is stored as 2.
                            lngValue = Val(odrSQLResult(0) & vbNullString) / 3600
                        Case GraphType.Amount
                            lngValue = Val(odrSQLResult(0) & vbNullString)
                    End Select
                Else
                    lngValue = 0
                End If
                odrSQLResult.Close()
            Else
                lngValue = 0
            End If
            colItems.Add(New MultiChart.MultiChart.clsPoint2d(i, CInt(lngValue), dvHatlar(i).Row("tnk_name") & " (" & dvHatlar(i).Row("tnk_trunk") & ")", ""))
        Next

        With objChart
            .Clear()

            .AddPoints(colItems)
            .SetDefaultBounds()

            .StepX = 2
            ' StepY gives about ten grid steps and MaxY adds 10% headroom, both floored at 1 so an
            ' all-zero month still has a usable axis; a top value of 250 gives step 25 and bound
            ' 275.
            .StepY = Math.Max(1, .MaxY / 10)
            .MinY = 0
            .MaxY = Math.Max(1, .MaxY * 1.1)
            .PercentOfPaddingH = 6

            .ChartType = MultiChart.MultiChart.clsChart.ChartTypes.Bar
            .ShowPoints = True
            .ShowLines = 0
            .ShowCurves = True
            .MultiColor = 0
            .ShowAxis = 0

            .DrawBarLike = True
        End With

        With objChart2
            .Clear()

            .AddPoints(colItems)
            .SetDefaultBounds()

            .StepY = Math.Max(1, .MaxY / 10)
            .MinY = 0
            .MaxY = Math.Max(1, .MaxY * 1.1)
            .PercentOfPaddingH = 6

            .ChartType = MultiChart.MultiChart.clsChart.ChartTypes.Area
            .FillStyle = MultiChart.MultiChart.clsChart.FillTypes.Solid
            .MultiColor = 1
            .ShowLabels = 0
        End With

        With mctChart.myLegend
            .VirtualHeight = 96
            .Clear()

            For i = 1 To colItems.Count
                ' ColorOfElement is 0-based while the Collection is 1-based, hence i - 1, so each
                ' legend entry matches its area colour.
                .Legends.Add(New MultiChart.Legend.clsLegend(objChart2.ColorOfElement(i - 1), CType(colItems.Item(i), MultiChart.MultiChart.clsPoint2d).labelX))
            Next

            .BuildLegends()
        End With

        With mctChart
            .Clear()
            .Chart.Add(objChart2)

            Select Case gfxHatlar_Hat
                Case GraphType.Cost
                    .SetMaskFormat("|: # " & myDictionary("YTL."))
                Case GraphType.Duration
                    .SetMaskFormat("|: # " & myDictionary("Hour"))
                Case GraphType.Amount
                    .SetMaskFormat("|: # " & myDictionary("Number"))
            End Select

            .ShowLegend = True
            .Refresh()
        End With

        Select Case gfxHatlar_Hat
            Case GraphType.Cost
                lblInfoHead.Text = myDictionary("External Line Call Costs")
                strInfoHead = myDictionary("YTL.")
            Case GraphType.Duration
                lblInfoHead.Text = myDictionary("External Line Call Durations")
                strInfoHead = myDictionary("Hour")
            Case GraphType.Amount
                lblInfoHead.Text = myDictionary("External Line Number Of Calls")
                strInfoHead = myDictionary("Number")
        End Select
        ' KayitSayisi counts text rows for lblInfo: 12 to start, one per line and two between
        ' lines, so n lines give 3n + 10 rows; three lines give 19 rows and a height of 19 * 13 =
        ' 247.
        KayitSayisi = 10
        With lblInfo
            .Text = ""
            KayitSayisi += 2
            For i = 1 To colItems.Count
                objPoint = CType(colItems.Item(i), MultiChart.MultiChart.clsPoint2d)
                .Text = .Text & objPoint.labelX & ":" & vbNewLine & objPoint.Y & " " & strInfoHead
                KayitSayisi += 1
                If i <> colItems.Count Then
                    .Text = .Text & vbNewLine & vbNewLine
                    KayitSayisi += 2
                End If
            Next
            .Height = KayitSayisi * 13
        End With

        odrSQLResult = Nothing
        dvHatlar.Dispose()
    End Sub

End Module
