''' <summary>
''' Builds three chart views over the call log table sec_log1, each filling a MultiChart control and
''' three labels. One routine charts the twelve months ending at dtGenel_Genel; the other two chart
''' one value per department or per user for a single month. Each picks its aggregate from a
''' GraphType setting: summed cost, summed duration converted from seconds to hours, or a row count.
''' It runs one ExecuteQuery per chart point, passing oc1, and collects the results as clsPoint2d
''' points in a 1-based Collection. That collection feeds the chart series, a legend colored from
''' the area series and a text summary whose label height grows 13 pixels per line unit. The
''' department and user routines first resolve which internal values belong to each group through
''' sorted DataViews over shared data sets.
''' </summary>
Module mdl_InitGenel
    Public Sub InitGenel_01(ByRef mctChart As MultiChart.MultiChart, ByRef lblInfoHead As Label, ByRef lblInfo As Label, ByRef lblHead As Label)
        Dim dblVal, dblValFix As Long
        Dim strVal, strSQL As String
        Dim dtmVal As Date
        Dim clcCollection As Collection
        Dim intTemp, intMonth, intYear, intDays As Integer
        Dim lngY As Long
        Dim counter_i, counter_j, counter_k, counter_l As Integer
        Dim c1, c2 As New MultiChart.MultiChart.clsChart
        Dim p2d_1, p2d_2 As New MultiChart.MultiChart.clsPoint2d
        Dim dbrData As System.Data.Odbc.OdbcDataReader
        Dim dblValTemp As Long
        Dim clg As MultiChart.Legend

        clcCollection = New Collection

        ' Starting 11 months before dtGenel_Genel makes the twelve-pass loop below end on that
        ' month. For a base month of March, the first point is the previous April.
        dtmVal = DateAdd(DateInterval.Month, -11, dtGenel_Genel)

        intYear = dtmVal.Year()
        intMonth = dtmVal.Month()
        ' The day count gives the closing bound of each month's range in the query. It is
        ' recomputed after every month step, so February and 30-day months end on their real last
        ' day.
        intDays = Date.DaysInMonth(intYear, intMonth)

        While clcCollection.Count
            clcCollection.Remove(1)
        End While

        Select Case gfxGenel_Genel
            Case GraphType.Cost
                lblHead.Text = myDictionary.Item("Yearly Cost (YTL)")
                strSQL = "SUM(cost)"
            Case GraphType.Duration
                lblHead.Text = myDictionary.Item("Yearly Duration (Hours)")
                ' Converts each callduration, read as HH:MM:SS at fixed positions 1, 4 and 7, into
                ' seconds before summing. "01:30:15" gives 3600 + 1800 + 15 = 5415.
                ' strSQLSubString supplies the substring function name used in the SQL text.
                strSQL = "SUM(" & strSQLSubString & "(callduration, 1, 2) * 3600 + " & strSQLSubString & "(callduration, 4, 2) * 60 + " & strSQLSubString & "(callduration, 7, 2))"
            Case GraphType.Amount
                lblHead.Text = myDictionary.Item("Yearly Number of Calls")
                strSQL = "COUNT(*)"
        End Select

        For counter_i = 0 To 11
            ' One aggregate query per month, running from the first day at 00:00:00 through the
            ' last day at 23:59:59 with an inclusive BETWEEN. Dates use the explicit yyyy-MM-dd
            ' pattern.
            dbrData = ExecuteQuery("SELECT " & strSQL & " FROM sec_log1 WHERE calldatetime BETWEEN '" & Format(DateSerial(intYear, intMonth, 1), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(intYear, intMonth, intDays), "yyyy-MM-dd") & " 23:59:59'", oc1)
            If Not IsNothing(dbrData) Then

                ' An aggregate with no GROUP BY yields exactly one row, so a single Read positions
                ' on it. Over no matching rows SUM returns NULL, which IsNumeric rejects, so the
                ' Else branch stores 0.
                dbrData.Read()

                If IsNumeric(dbrData.Item(0)) Then
                    Select Case gfxGenel_Genel
                        Case GraphType.Cost
                            dblValTemp = ValInvariant(dbrData.Item(0))
                        Case GraphType.Duration
                            ' Appending Nothing turns the field into a string for Val. Dividing
                            ' seconds by 3600 gives hours, and storing into the Long rounds to a
                            ' whole number, so 5400 seconds becomes 1.5 and is stored as 2.
                            dblValTemp = Val(dbrData.Item(0) & Nothing) / (3600)
                        Case GraphType.Amount
                            dblValTemp = Val(dbrData.Item(0) & Nothing)
                    End Select
                Else
                    dblValTemp = 0
                End If

                ' The reader is closed on every pass before the next query on the same oc1
                ' connection.
                dbrData.Close()
            Else
                dblValTemp = 0
            End If
            ' X is the 0-based month index and Y the value. The label is the first three
            ' characters of the month name, an apostrophe and the last two digits of the year. The
            ' Collection is 1-based, so month index k sits at Item(k + 1).
            clcCollection.Add(New MultiChart.MultiChart.clsPoint2d(counter_i, dblValTemp, strMonths(intMonth - 1).Substring(0, 3) & "'" & CStr(intYear).Substring(2, 2), ""))

            ' AddMonths handles the year rollover, so December is followed by January of the next
            ' year.
            dtmVal = dtmVal.AddMonths(1)
            intMonth = dtmVal.Month
            intYear = dtmVal.Year
            intDays = Date.DaysInMonth(intYear, intMonth)
        Next

        With c1
            .Clear()
            .AddPoints(clcCollection)
            ' SetDefaultBounds runs before the scale settings because StepY and the new MaxY are
            ' read from the MaxY it leaves. A top value of 500 gives StepY 50 and MaxY 550, which
            ' is 10 percent headroom. If every month is 0, the floors of 1 keep the axis from
            ' collapsing.
            .SetDefaultBounds()
            .StepX = 2
            .StepY = Math.Max(1, .MaxY / 10)
            .MinY = 0
            .MaxY = Math.Max(1, .MaxY * 1.1)
            .ShowPoints = True
            .ShowLines = False
            .ShowCurves = True
            .MultiColor = False
            .ShowAxis = False
            .PercentOfPaddingH = 6
            .ChartType = MultiChart.MultiChart.clsChart.ChartTypes.Bar
            .DrawBarLike = True
        End With
        With c2
            .Clear()
            .AddPoints(clcCollection)
            .SetDefaultBounds()
            .StepY = Math.Max(1, .MaxY / 10)
            .MinY = 0
            .MaxY = Math.Max(1, .MaxY * 1.1)
            .PercentOfPaddingH = 6
            .ChartType = MultiChart.MultiChart.clsChart.ChartTypes.Area
            .MultiColor = True
            .FillStyle = MultiChart.MultiChart.clsChart.FillTypes.Gradient
        End With

        With mctChart
            ' The legend gets one entry per point, in collection order, colored to match c2.
            clg = .myLegend
            clg.VirtualHeight = 96
            clg.Clear()

            For counter_i = 1 To clcCollection.Count
                ' counter_i - 1 turns the 1-based Collection position into the 0-based element
                ' index passed to ColorOfElement.
                clg.Legends.Add(New MultiChart.Legend.clsLegend(c2.ColorOfElement(counter_i - 1), CType(clcCollection.Item(counter_i), MultiChart.MultiChart.clsPoint2d).labelX))
            Next
            clg.BuildLegends()
            clg = Nothing

            ' The chart list is cleared, then refilled with c2 first and c1 second.
            .Clear()

            .Chart.Add(c2)
            .Chart.Add(c1)

            ' The mask suffix follows the same graph type as the query, so the unit shown matches
            ' the aggregate.
            Select Case gfxGenel_Genel
                Case GraphType.Cost
                    .SetMaskFormat("|: # " & myDictionary.Item("YTL."))
                Case GraphType.Duration
                    .SetMaskFormat("|: # " & myDictionary.Item("Hour"))
                Case GraphType.Amount
                    .SetMaskFormat("|: # " & myDictionary.Item("Number"))
            End Select
            .ShowLegend = True
            .Refresh()
        End With

        Select Case gfxGenel_Genel
            Case GraphType.Cost
                strVal = myDictionary.Item("YTL.#")
            Case GraphType.Duration
                strVal = myDictionary.Item("Hour#")
            Case GraphType.Amount
                strVal = myDictionary.Item("Number#")
        End Select

        ' intTemp counts line units for sizing lblInfo: 10 plus 2 at the start, 1 per entry and 2
        ' per blank-line separator.
        intTemp = 10
        lblInfoHead.Text = myDictionary.Item("Changes By Previous Months")
        With lblInfo
            .Text = ""
            intTemp += 2
            ' Compares the newest month, Item(12), with each earlier month, from the one just
            ' before it back to the oldest, giving eleven entries. Item(12) exists because the
            ' query loop adds twelve points.
            For counter_i = 11 To 1 Step -1
                p2d_1 = CType(clcCollection.Item(12), MultiChart.MultiChart.clsPoint2d)
                p2d_2 = CType(clcCollection.Item(counter_i), MultiChart.MultiChart.clsPoint2d)

                ' The sign picks the wording: positive uses the increment text, zero the
                ' difference text, and negative is shown as its absolute value with the decrement
                ' text. With 120 now and 100 before, the entry reads 20 followed by the unit and
                ' the increment text.
                dblVal = p2d_1.Y - p2d_2.Y

                If dblVal > 0 Then
                    strSQL = " " & strVal & " " & myDictionary.Item("increment")
                ElseIf dblVal = 0 Then
                    strSQL = " " & strVal & " " & myDictionary.Item("difference")
                Else
                    dblVal = Math.Abs(dblVal)
                    strSQL = " " & strVal & " " & myDictionary.Item("decrement")
                End If

                .Text &= p2d_2.labelX & " --> " & p2d_1.labelX & ControlChars.NewLine
                .Text &= CStr(dblVal) & strSQL
                intTemp += 1

                ' No separator follows the last entry (counter_i = 1). The final count is 12 + 11
                ' + 10 × 2 = 43 units, a height of 559.
                If counter_i <> 1 Then
                    .Text &= ControlChars.NewLine & ControlChars.NewLine
                    intTemp += 2
                End If
                ' Height is reassigned on every pass; only the value after the last entry remains.
                .Height = intTemp * 13
            Next
        End With
        dbrData = Nothing

    End Sub
    ''' <summary>
    ''' Charts one value per department for the month containing dtGenel_Departman, with the
    ''' aggregate chosen by gfxGenel_Departman.
    ''' </summary>
    Public Sub InitGenel_02(ByRef mctChart As MultiChart.MultiChart, ByRef lblInfoHead As Label, ByRef lblInfo As Label, ByRef lblHead As Label)
        Dim dblVal As Long
        Dim lngIntID As Integer
        Dim prmArray, prmArray1 As Array
        Dim dtmTemp As Date
        ' Separate DataViews over the shared tables let this routine sort for lookups without
        ' changing the tables' default views. All four are disposed at the end.
        Dim dvwDepartmanlarTemp As New DataView(dtsDepartmanlar.Tables(0))
        Dim dvwKullaniciDepartmanTemp As New DataView(dtsKullaniciDepartman.Tables(0))
        Dim dvwKullaniciDahiliTemp1 As New DataView(dtsKullaniciDahili.Tables(0))
        Dim dvwDahililerTemp As New DataView(dtsDahililer.Tables(0))
        Dim strSQL, strWhere As String
        Dim clcCollection As Collection
        Dim intImportance As Integer
        Dim intYear, intMonth, intDays As Integer
        Dim lngY As Long
        Dim counter_i, counter_j, counter_k, counter_l As Integer
        Dim c1, c2 As New MultiChart.MultiChart.clsChart
        Dim p2d_1 As New MultiChart.MultiChart.clsPoint2d
        Dim dbrData As System.Data.Odbc.OdbcDataReader
        Dim dblValTemp As Long
        Dim clg As MultiChart.Legend
        Dim strValTemp As String

        clcCollection = New Collection

        ' Only the month and year of dtGenel_Departman matter; each query spans that month's first
        ' to last day.
        dtmTemp = dtGenel_Departman

        intYear = dtmTemp.Year()
        intMonth = dtmTemp.Month()
        intDays = Date.DaysInMonth(intYear, intMonth)

        While clcCollection.Count
            clcCollection.Remove(1)
        End While

        Select Case gfxGenel_Departman
            Case GraphType.Cost
                lblHead.Text = strMonths(intMonth - 1) & " " & intYear & " " & myDictionary.Item("Chart Of Call Costs By Departments (YTL)")
                strSQL = "SUM(cost)"
            Case GraphType.Duration
                lblHead.Text = strMonths(intMonth - 1) & " " & intYear & " " & myDictionary.Item("Chart Of Call Durations By Departments (Hours)")
                strSQL = "SUM(" & strSQLSubString & "(callduration, 1, 2) * 3600 + " & strSQLSubString & "(callduration, 4, 2) * 60 + " & strSQLSubString & "(callduration, 7, 2))"
            Case GraphType.Amount
                lblHead.Text = strMonths(intMonth - 1) & " " & intYear & " " & myDictionary.Item("Chart Of Number of Calls By Departments")
                strSQL = "COUNT(*)"
        End Select
        ' Each Sort sets the key that FindRows and Find search on, so all must be set before the
        ' loop. Departments are listed by name, membership rows are looked up by dep_id and
        ' usr_id, and internal records by id.
        dvwDepartmanlarTemp.Sort = "department"
        dvwKullaniciDepartmanTemp.Sort = "dep_id"
        dvwKullaniciDahiliTemp1.Sort = "usr_id"
        dvwDahililerTemp.Sort = ("id")
        For counter_i = 0 To dvwDepartmanlarTemp.Count - 1
            ' Returns every user-department row whose dep_id equals this department's id.
            prmArray1 = dvwKullaniciDepartmanTemp.FindRows(dvwDepartmanlarTemp(counter_i).Row("id"))
            strWhere = ""
            For counter_j = 0 To prmArray1.GetLength(0) - 1
                counter_k = CType(CType(prmArray1.GetValue(counter_j), DataRowView).Item("usr_id"), Integer)
                ' For each member user, returns the rows linking that user to int_id values.
                prmArray = dvwKullaniciDahiliTemp1.FindRows(counter_k)
                For counter_l = 0 To prmArray.GetLength(0) - 1
                    lngIntID = CType(CType(prmArray.GetValue(counter_l), DataRowView).Item("int_id"), Integer)
                    ' Find returns -1 when no internal record has this id, so links without a
                    ' match are skipped.
                    If dvwDahililerTemp.Find(lngIntID) >= 0 Then
                        strValTemp = CType(dvwDahililerTemp(dvwDahililerTemp.Find(lngIntID)).Row("internal"), String)
                        ' Quotes inside the value are doubled so it stays one SQL literal. Each
                        ' match appends a condition ending in " OR ".
                        strWhere &= "internal = '" & Replace(strValTemp, "'", "''") & "' OR "
                    End If
                Next
            Next
            If strWhere.Length > 0 Then
                ' Dropping the last four characters removes the trailing " OR ". The parentheses
                ' keep the OR chain grouped ahead of the AND on dates, so internals 101 and 102
                ' give (internal = '101' OR internal = '102'). An internal reached through two
                ' users repeats in the chain without changing which rows match.
                strWhere = "(" & strWhere.Substring(0, strWhere.Length - 4) & ")"
            Else
                ' A department with no resolved internals gets a condition that matches nothing.
                ' The query still runs and yields NULL for SUM or 0 for COUNT, charted as 0.
                strWhere = "0=1"
            End If
            dbrData = ExecuteQuery("SELECT " & strSQL & " FROM sec_log1 WHERE " & strWhere & " AND calldatetime BETWEEN '" & Format(DateSerial(intYear, intMonth, 1), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(intYear, intMonth, intDays), "yyyy-MM-dd") & " 23:59:59'", oc1)
            If Not IsNothing(dbrData) Then

                dbrData.Read()

                If IsNumeric(dbrData.Item(0)) Then
                    Select Case gfxGenel_Departman
                        Case GraphType.Cost
                            dblValTemp = ValInvariant(dbrData.Item(0))
                        Case GraphType.Duration
                            dblValTemp = Val(dbrData.Item(0) & Nothing) / 3600
                        Case GraphType.Amount
                            dblValTemp = Val(dbrData.Item(0) & Nothing)
                    End Select
                Else
                    dblValTemp = 0
                End If
                dbrData.Close()
            Else
                dblValTemp = 0
            End If
            ' X is the department's position in name order, and the label is the department name.
            clcCollection.Add(New MultiChart.MultiChart.clsPoint2d(counter_i, dblValTemp, CType(dvwDepartmanlarTemp(counter_i).Row("department"), String), ""))
        Next

        With c1
            .Clear()
            .AddPoints(clcCollection)
            .SetDefaultBounds()
            .StepX = 2
            .StepY = Math.Max(1, .MaxY / 10)
            .MinY = 0
            .MaxY = Math.Max(1, .MaxY * 1.1)
            .PercentOfPaddingH = 6
            .ChartType = MultiChart.MultiChart.clsChart.ChartTypes.Bar
            .ShowPoints = True
            .ShowLines = False
            .ShowCurves = True
            .MultiColor = False
            .ShowAxis = False
            .DrawBarLike = True
        End With
        With c2
            .Clear()
            .AddPoints(clcCollection)
            .SetDefaultBounds()
            .StepY = Math.Max(1, .MaxY / 10)
            .MinY = 0
            .MaxY = Math.Max(1, .MaxY * 1.1)
            .PercentOfPaddingH = 6
            .ChartType = MultiChart.MultiChart.clsChart.ChartTypes.Area
            .FillStyle = MultiChart.MultiChart.clsChart.FillTypes.Gradient
            .MultiColor = True
            ' Point labels are off on the area series; department names appear through the legend
            ' and lblInfo instead.
            .ShowLabels = False
        End With

        With mctChart
            clg = .myLegend
            clg.VirtualHeight = 96
            clg.Clear()

            For counter_i = 1 To clcCollection.Count
                clg.Legends.Add(New MultiChart.Legend.clsLegend(c2.ColorOfElement(counter_i - 1), CType(clcCollection.Item(counter_i), MultiChart.MultiChart.clsPoint2d).labelX))
            Next
            clg.BuildLegends()
            clg = Nothing

            .Clear()

            ' Only the area series is placed on mctChart in this view.
            .Chart.Add(c2)

            Select Case gfxGenel_Departman
                Case GraphType.Cost
                    .SetMaskFormat("|: # " & myDictionary.Item("YTL."))
                Case GraphType.Duration
                    .SetMaskFormat("|: # " & myDictionary.Item("Hour"))
                Case GraphType.Amount
                    .SetMaskFormat("|: # " & myDictionary.Item("Number"))
            End Select
            .ShowLegend = True
            .Refresh()
        End With

        ' The unit text here is the plain dictionary entry, not the # variant used by the monthly
        ' view.
        Select Case gfxGenel_Departman
            Case GraphType.Cost
                lblInfoHead.Text = myDictionary.Item("Department Call Costs")
                strValTemp = myDictionary.Item("YTL.")
            Case GraphType.Duration
                lblInfoHead.Text = myDictionary.Item("Department Call Durations")
                strValTemp = myDictionary.Item("Hour")
            Case GraphType.Amount
                lblInfoHead.Text = myDictionary.Item("Department Number of Calls")
                strValTemp = myDictionary.Item("Number")
        End Select

        ' Height works out to 12 + n + 2(n − 1) units for n departments. Five departments give 25
        ' units or 325 pixels; none gives 12 units or 156.
        intImportance = 10
        With lblInfo
            .Text = ""
            intImportance += 2
            For counter_i = 1 To clcCollection.Count
                p2d_1 = CType(clcCollection.Item(counter_i), MultiChart.MultiChart.clsPoint2d)
                .Text &= (p2d_1.labelX & " " & myDictionary.Item("Department#") & ":" & ControlChars.NewLine & p2d_1.Y & " " & strValTemp)
                intImportance += 1
                If counter_i <> clcCollection.Count Then
                    .Text &= ControlChars.NewLine & ControlChars.NewLine
                    intImportance += 2
                End If
            Next
            .Height = intImportance * 13
        End With
        dbrData = Nothing
        ' Releases the temporary views; the data sets they were built on are left in place.
        dvwDahililerTemp.Dispose()
        dvwDepartmanlarTemp.Dispose()
        dvwKullaniciDepartmanTemp.Dispose()
        dvwKullaniciDahiliTemp1.Dispose()
    End Sub

    ''' <summary>
    ''' Follows the department flow but groups by user: each user's own int_id links give the
    ''' internal values, with one query per user for the month of dtGenel_Kullanici.
    ''' </summary>
    Public Sub InitGenel_03(ByRef mctChart As MultiChart.MultiChart, ByRef lblInfoHead As Label, ByRef lblInfo As Label, ByRef lblHead As Label)
        Dim dblVal As Long
        Dim lngIntID As Integer
        Dim prmArray As Array
        Dim dtmTemp As Date
        Dim dvwKullanicilarTemp As New DataView(dtsKullanicilar.Tables(0))
        Dim dvwKullaniciDahiliTemp As New DataView(dtsKullaniciDahili.Tables(0))
        Dim dvwDahililerTemp As New DataView(dtsDahililer.Tables(0))
        Dim strSQL, strWhere As String
        Dim clcCollection As Collection
        Dim intImportance As Integer
        Dim intYear, intMonth, intDays As Integer
        Dim lngY As Long
        Dim counter_i, counter_j, counter_k, counter_l As Integer
        Dim c1, c2 As New MultiChart.MultiChart.clsChart
        Dim p2d_1 As New MultiChart.MultiChart.clsPoint2d
        Dim dbrData As System.Data.Odbc.OdbcDataReader
        Dim dblValTemp As Long
        Dim clg As MultiChart.Legend
        Dim strVal As String

        clcCollection = New Collection

        dtmTemp = dtGenel_Kullanici

        intYear = dtmTemp.Year()
        intMonth = dtmTemp.Month()
        intDays = Date.DaysInMonth(intYear, intMonth)

        While clcCollection.Count
            clcCollection.Remove(1)
        End While

        Select Case gfxGenel_Kullanici
            Case GraphType.Cost
                lblHead.Text = strMonths(intMonth - 1) & " " & intYear & " " & myDictionary.Item("Chart Of Call Costs By Users (YTL)")
                strSQL = "SUM(cost)"
            Case GraphType.Duration
                lblHead.Text = strMonths(intMonth - 1) & " " & intYear & " " & myDictionary.Item("Chart Of Call Durations By Users (Hours)")
                strSQL = "SUM(" & strSQLSubString & "(callduration, 1, 2) * 3600 + " & strSQLSubString & "(callduration, 4, 2) * 60 + " & strSQLSubString & "(callduration, 7, 2))"
            Case GraphType.Amount
                lblHead.Text = strMonths(intMonth - 1) & " " & intYear & " " & myDictionary.Item("Chart Of Number of Calls By Users")
                strSQL = "COUNT(*)"
        End Select

        ' Users are ordered by first name, then last name. FindRows on usr_id and Find on id
        ' depend on these sort keys being set before the loop.
        dvwKullanicilarTemp.Sort = "usr_name, usr_lastname"
        dvwKullaniciDahiliTemp.Sort = "usr_id"
        dvwDahililerTemp.Sort = "id"
        For counter_i = 0 To dvwKullanicilarTemp.Count - 1
            ' Returns the rows linking this user to internal ids.
            prmArray = dvwKullaniciDahiliTemp.FindRows(dvwKullanicilarTemp(counter_i).Row("id"))
            strWhere = ""
            For counter_j = 0 To prmArray.GetLength(0) - 1
                lngIntID = CType(CType(prmArray.GetValue(counter_j), DataRowView).Item("int_id"), Integer)
                ' Find returns -1 for an id with no internal record, so that link adds no
                ' condition.
                If dvwDahililerTemp.Find(lngIntID) >= 0 Then
                    strVal = CType(dvwDahililerTemp(dvwDahililerTemp.Find(lngIntID)).Row("internal"), String)
                    strWhere &= "internal = '" & Replace(strVal, "'", "''") & "' OR "
                End If
            Next
            ' Same trimming and empty case as for departments: the trailing " OR " is cut, and a
            ' user with no internals gets 0=1, so the value is 0.
            If strWhere.Length > 0 Then
                strWhere = "(" & strWhere.Substring(0, strWhere.Length - 4) & ")"
            Else
                strWhere = "0=1"
            End If
            dbrData = ExecuteQuery("SELECT " & strSQL & " FROM sec_log1 WHERE " & strWhere & " AND calldatetime BETWEEN '" & Format(DateSerial(intYear, intMonth, 1), "yyyy-MM-dd") & " 00:00:00' AND '" & Format(DateSerial(intYear, intMonth, intDays), "yyyy-MM-dd") & " 23:59:59'", oc1)
            If Not IsNothing(dbrData) Then

                dbrData.Read()

                If IsNumeric(dbrData.Item(0)) Then
                    Select Case gfxGenel_Kullanici
                        Case GraphType.Cost
                            dblValTemp = ValInvariant(dbrData.Item(0))
                        Case GraphType.Duration
                            ' Seconds are divided by 3600 and rounded to whole hours on storing
                            ' into the Long, so 9000 seconds (2.5) is stored as 2.
                            dblValTemp = Val(dbrData.Item(0) & Nothing) / 3600
                        Case GraphType.Amount
                            dblValTemp = Val(dbrData.Item(0) & Nothing)
                    End Select
                Else
                    dblValTemp = 0
                End If
                dbrData.Close()
            Else
                dblValTemp = 0
            End If
            ' The label joins usr_name and usr_lastname with a space, in the same order as the
            ' sort.
            clcCollection.Add(New MultiChart.MultiChart.clsPoint2d(counter_i, dblValTemp, dvwKullanicilarTemp(counter_i).Row("usr_name") & " " & dvwKullanicilarTemp(counter_i).Row("usr_lastname"), ""))
        Next

        With c1
            .Clear()
            .AddPoints(clcCollection)
            .SetDefaultBounds()
            .StepX = 2
            .StepY = Math.Max(1, .MaxY / 10)
            .MinY = 0
            .MaxY = Math.Max(1, .MaxY * 1.1)
            .PercentOfPaddingH = 6
            .ChartType = MultiChart.MultiChart.clsChart.ChartTypes.Bar
            .ShowPoints = True
            .ShowLines = False
            .ShowCurves = True
            .MultiColor = False
            .ShowAxis = False
            .DrawBarLike = True
        End With
        With c2
            .Clear()
            .AddPoints(clcCollection)
            .SetDefaultBounds()
            .StepY = Math.Max(1, .MaxY / 10)
            .MinY = 0
            .MaxY = Math.Max(1, .MaxY * 1.1)
            .PercentOfPaddingH = 6
            .ChartType = MultiChart.MultiChart.clsChart.ChartTypes.Area
            .FillStyle = MultiChart.MultiChart.clsChart.FillTypes.Gradient
            .MultiColor = True
            ' Area-series labels are off; user names appear in the legend and the summary text.
            .ShowLabels = False
        End With

        With mctChart
            clg = .myLegend
            clg.VirtualHeight = 96
            clg.Clear()

            ' Legend entries follow the sorted user order, each colored by the matching 0-based
            ' element of c2.
            For counter_i = 1 To clcCollection.Count
                clg.Legends.Add(New MultiChart.Legend.clsLegend(c2.ColorOfElement(counter_i - 1), CType(clcCollection.Item(counter_i), MultiChart.MultiChart.clsPoint2d).labelX))
            Next
            clg.BuildLegends()
            clg = Nothing

            .Clear()

            .Chart.Add(c2)

            Select Case gfxGenel_Kullanici
                Case GraphType.Cost
                    .SetMaskFormat("|: # " & myDictionary.Item("YTL."))
                Case GraphType.Duration
                    .SetMaskFormat("|: # " & myDictionary.Item("Hour"))
                Case GraphType.Amount
                    .SetMaskFormat("|: # " & myDictionary.Item("Number"))
            End Select
            .ShowLegend = True
            .Refresh()
        End With

        Select Case gfxGenel_Kullanici
            Case GraphType.Cost
                lblInfoHead.Text = myDictionary.Item("User Call Costs")
                strVal = myDictionary.Item("YTL.")
            Case GraphType.Duration
                lblInfoHead.Text = myDictionary.Item("User Call Durations")
                strVal = myDictionary.Item("Hour")
            Case GraphType.Amount
                lblInfoHead.Text = myDictionary.Item("User Call Number Of Calls")
                strVal = myDictionary.Item("Number")
        End Select

        ' Line units follow the department summary: 12 plus 3 per user, minus 2 for the missing
        ' final separator.
        intImportance = 10
        With lblInfo
            .Text = ""
            intImportance += 2
            For counter_i = 1 To clcCollection.Count
                p2d_1 = CType(clcCollection.Item(counter_i), MultiChart.MultiChart.clsPoint2d)
                .Text &= (p2d_1.labelX & ":" & ControlChars.NewLine & p2d_1.Y & " " & strVal)
                intImportance += 1
                If counter_i <> clcCollection.Count Then
                    .Text &= ControlChars.NewLine & ControlChars.NewLine
                    intImportance += 2
                End If
            Next
            .Height = intImportance * 13
        End With
        dbrData = Nothing
        ' Releases the three temporary views built at the start of this routine.
        dvwDahililerTemp.Dispose()
        dvwKullaniciDahiliTemp.Dispose()
        dvwKullanicilarTemp.Dispose()
    End Sub

End Module
