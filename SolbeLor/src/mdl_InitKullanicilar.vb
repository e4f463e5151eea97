' Builds a one-month chart of call cost, total duration or call count for each user. The month
' comes from dtKullanicilar_Kullanici and the measure from gfxKullanicilar_Kullanici.
' InitKullanicilar_01 joins three loaded tables (users, a user-to-internal link table and the
' internal numbers) and sums sec_log1 over all of a user's internal numbers in one query per user.
' Each user gives one labelled point, and the points feed an area chart with legend on the passed
' MultiChart and a text list in lblInfo sized to the user count.
Option Explicit On

Imports SolbeLor.mdl_Globals
Imports SolbeLor.mdl_InitDataSets
Imports Microsoft.Data.Odbc

Module mdl_InitKullanicilar

    ''' <summary>
    ''' Every user produces one point in name order, even a user without internal numbers, whose
    ''' value is then 0.
    ''' </summary>
    Public Sub InitKullanicilar_01(ByRef mctChart As MultiChart.MultiChart, ByRef lblInfoHead As Label, ByRef lblInfo As Label, ByRef lblHead As Label)
        Dim dvKullanicilar As New DataView(dtsKullanicilar.Tables(0))
        Dim dvKullaniciDahilileri As New DataView(dtsKullaniciDahili.Tables(0))
        Dim dvDahililer As New DataView(dtsDahililer.Tables(0))
        Dim aryKullaniciDahiliIds As Array
        Dim colItems As New Collection

        Dim dtChart As Date
        Dim YearOfDate As Integer
        Dim MonthOfDate As Integer
        Dim DayInMonth As Integer
        Dim SQLWhereClause As String
        Dim SQLAggregateFunc As String
        Dim strInternal As String
        Dim odrSQLResult As OdbcDataReader
        Dim intCount As Integer
        Dim lngValue As Long
        Dim objChart As New MultiChart.MultiChart.clsChart
        Dim objChart2 As New MultiChart.MultiChart.clsChart
        Dim objPoint As New MultiChart.MultiChart.clsPoint2d
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        Dim KayitSayisi As Integer
        Dim strInfoHead As String

        ' 1inci: Yilin hangi ayi
        dtChart = dtKullanicilar_Kullanici
        YearOfDate = dtChart.Year
        MonthOfDate = dtChart.Month
        ' Calls are counted from day 1 at 00:00:00 to the last day at 23:59:59 of the chosen
        ' date's month.
        DayInMonth = Date.DaysInMonth(YearOfDate, MonthOfDate)

        Do While colItems.Count
            colItems.Remove(1)
        Loop

        Select Case gfxKullanicilar_Kullanici
            Case GraphType.Cost
                ' Yazi baslik
                lblHead.Text = strMonths(MonthOfDate - 1) & " " & CStr(YearOfDate) & " " & myDictionary("Chart Of Call Costs By Users (YTL)")
                ' SQL
                SQLAggregateFunc = "SUM(cost)"

            ' callduration is taken as hh:mm:ss text, so "00:45:30" becomes 0 + 2700 + 30 = 2730
            ' seconds before summing.
            Case GraphType.Duration
                ' Yazi baslik
                lblHead.Text = strMonths(MonthOfDate - 1) & " " & CStr(YearOfDate) & " " & myDictionary("Chart Of Call Durations By Users (Hours)")
                ' SQL
                SQLAggregateFunc = "SUM(" & strSQLSubString & "(callduration, 1, 2) * 3600 + " & strSQLSubString & "(callduration, 4, 2) * 60 + " & strSQLSubString & "(callduration, 7, 2))"

            Case GraphType.Amount
                ' Yazi baslik
                lblHead.Text = strMonths(MonthOfDate - 1) & " " & CStr(YearOfDate) & " " & myDictionary("Chart Of Number of Calls By Users")
                ' SQL
                SQLAggregateFunc = "COUNT(*)"
        End Select

        ' These sorts are required because FindRows and Find search on the sort key, so the link
        ' view must be keyed by usr_id and the internal view by id.
        dvKullanicilar.Sort = "usr_name, usr_lastname"
        dvKullaniciDahilileri.Sort = "usr_id"
        dvDahililer.Sort = "id"

        For i = 0 To dvKullanicilar.Count - 1
            ' Returns every link row for this user; an empty array leaves the WHERE clause empty.
            aryKullaniciDahiliIds = dvKullaniciDahilileri.FindRows(dvKullanicilar.Item(i).Row("id"))

            SQLWhereClause = ""
            For j = 0 To aryKullaniciDahiliIds.GetLength(0) - 1
                k = CInt(CType(aryKullaniciDahiliIds(j), System.Data.DataRowView).Item("int_id"))
                ' A link row whose int_id has no matching internal row is skipped.
                If dvDahililer.Find(k) >= 0 Then
                    strInternal = CStr(dvDahililer(dvDahililer.Find(k)).Row("internal"))
                    ' Each number adds a term plus a trailing " OR ", doubling any quote so the
                    ' value stays inside its literal.
                    SQLWhereClause = SQLWhereClause & "internal = '" & Replace(strInternal, "'", "''") & "' OR "
                End If
            Next

            If SQLWhereClause.Length > 0 Then
                ' Dropping the last four characters removes the trailing " OR ", so numbers 101
                ' and 102 give "(internal = '101' OR internal = '102')".
                SQLWhereClause = "(" & SQLWhereClause.Substring(0, SQLWhereClause.Length - 4) & ")"
            Else
                ' "0=1" marks a user with no internal numbers; the check below uses it so no query
                ' runs for that user.
                SQLWhereClause = "0=1"
            End If

            If SQLWhereClause <> "0=1" Then
                odrSQLResult = ExecuteQuery("SELECT " & SQLAggregateFunc & " FROM sec_log1 WHERE " & SQLWhereClause & " AND calldatetime BETWEEN '" & Format$(DateSerial(YearOfDate, MonthOfDate, 1), "yyyy-MM-dd") & " 00:00:00' AND '" & Format$(DateSerial(YearOfDate, MonthOfDate, DayInMonth), "yyyy-MM-dd") & " 23:59:59'", oc1)
                If Not IsNothing(odrSQLResult) Then
                    odrSQLResult.Read()
                    ' SUM over no matching calls yields NULL, which fails IsNumeric and leaves the
                    ' value at 0.
                    If IsNumeric(odrSQLResult(0)) Then
                        Select Case gfxKullanicilar_Kullanici
                            Case GraphType.Cost
                                lngValue = ValInvariant(odrSQLResult(0))
                            Case GraphType.Duration
                                ' Seconds become whole hours when stored in the Long, so 9900
                                ' seconds is 2.75 hours and is stored as 3.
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
            Else
                lngValue = 0
            End If

            ' The point's X is the user's position in the sorted view, and "name lastname" becomes
            ' its legend and info label.
            colItems.Add(New MultiChart.MultiChart.clsPoint2d(i, CInt(lngValue), dvKullanicilar.Item(i).Row("usr_name") & " " & dvKullanicilar.Item(i).Row("usr_lastname"), ""))
        Next

        With objChart
            .Clear()

            .AddPoints(colItems)
            .SetDefaultBounds()

            .StepX = 2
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

            ' Gives about ten steps with 10% headroom above the top value, floored at 1, so a top
            ' of 40 gives step 4 and bound 44.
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
                ' i - 1 converts the 1-based Collection index to the 0-based element index,
                ' keeping legend colours in step with the area.
                .Legends.Add(New MultiChart.Legend.clsLegend(objChart2.ColorOfElement(i - 1), CType(colItems.Item(i), MultiChart.MultiChart.clsPoint2d).labelX))
            Next

            .BuildLegends()
        End With

        With mctChart
            .Clear()
            .Chart.Add(objChart2)

            Select Case gfxKullanicilar_Kullanici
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

        Select Case gfxKullanicilar_Kullanici
            Case GraphType.Cost
                lblInfoHead.Text = myDictionary("User Call Costs")
                strInfoHead = myDictionary("YTL.")
            Case GraphType.Duration
                lblInfoHead.Text = myDictionary("User Call Durations")
                strInfoHead = myDictionary("Hour")
            Case GraphType.Amount
                lblInfoHead.Text = myDictionary("User Call Number Of Calls")
                strInfoHead = myDictionary("Number")
        End Select
        ' lblInfo rows are 12 fixed, one per user and two between users, so 3n + 10; with no users
        ' the label is 12 * 13 = 156 high.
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
        ' The three views were created here and are released once the chart and labels are filled.
        dvDahililer.Dispose()
        dvKullaniciDahilileri.Dispose()
        dvKullanicilar.Dispose()
    End Sub

End Module
