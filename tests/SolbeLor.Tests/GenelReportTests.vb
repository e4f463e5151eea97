''' <summary>
''' The company reports of the Genel tab (Rapor1-11) through frm_Main as the start-up builds it:
''' the panel's criteria are set, the button's handler runs, and the work table and the report that
''' frm_Rapor shows are checked.
''' </summary>
Public Class GenelReportTests

    ''' <summary>
    ''' Ada (Sales, extension 201) and Bob (no department, 202); 203 has no user. Line T1 is
    ''' defined, T2 is not. Every call type has a pattern. Six calls in March 2024, one in April.
    ''' </summary>
    Private Function StartCompany() As frm_Main
        ' Reset comes before the script so each test starts from the same rows. The usr_department
        ' and usr_internal rows refer to ids 1 and 2, which depend on the users, department and
        ' extensions being inserted in this order.
        TestDb.Reset()
        ' The pattern rows give each call-type number its dial patterns: seven digits for type 0,
        ' and '0*' for type 1 with '00*' and '05*' marked not accepted. The ratio test bears this
        ' out: Long Distance holds only 03121234567, while 00441234567 and 05321234567 fall under
        ' types 2 and 3.
        TestDb.ExecuteScript("INSERT INTO usr_main (usr_name, usr_lastname) VALUES ('Ada', 'Lovelace');" & vbLf & _
            "INSERT INTO usr_main (usr_name, usr_lastname) VALUES ('Bob', 'Byte');" & vbLf & _
            "INSERT INTO dep_main (department) VALUES ('Sales');" & vbLf & _
            "INSERT INTO usr_department (usr_id, dep_id) VALUES (1, 1);" & vbLf & _
            "INSERT INTO int_main (internal) VALUES ('201');" & vbLf & _
            "INSERT INTO int_main (internal) VALUES ('202');" & vbLf & _
            "INSERT INTO int_main (internal) VALUES ('203');" & vbLf & _
            "INSERT INTO usr_internal (usr_id, int_id) VALUES (1, 1);" & vbLf & _
            "INSERT INTO usr_internal (usr_id, int_id) VALUES (2, 2);" & vbLf & _
            "INSERT INTO tnk_main (tnk_trunk, tnk_name) VALUES ('T1', 'Main line');" & vbLf & _
            "INSERT INTO pb_item (pb_phonenumber, pb_name, pb_lastname, pb_company) VALUES ('03121234567', 'Cem', 'Can', 'Acme');" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (0, '#######', 1);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (1, '0*', 1);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (1, '00*', 0);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (1, '05*', 0);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (2, '00*', 1);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (3, '05*', 1);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (4, '800*', 1);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (5, '900*', 1);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (6, '11#', 1);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (7, '12#', 1);" & vbLf)
        ' Durations are h:mm:ss text, so 00:01:40 is 100 seconds. The March calls run 100, 300,
        ' 30, 120 and 200 seconds, the figures the report sums below are built from.
        TestDb.AddCall(#3/10/2024 10:00:00 AM#, "00:01:40", "201", "T1", "2123456", 1.5)
        TestDb.AddCall(#3/11/2024 9:30:00 AM#, "00:05:00", "201", "T1", "03121234567", 2.5)
        ' Trunk T2 has no tnk_main row, so the trunk report shows it with an empty name.
        TestDb.AddCall(#3/11/2024 11:00:00 AM#, "00:00:30", "202", "T2", "00441234567", 7.25)
        ' This is the only call given the trailing argument 1. The outgoing-only cost report
        ' leaves it out of Bob's total, giving 7.25 instead of 7.25 + 3 = 10.25.
        TestDb.AddCall(#3/12/2024 12:00:00 PM#, "00:02:00", "202", "T1", "05321234567", 3.0, 1)
        ' Extension 203 has no usr_internal row. Per-user reports drop this call, while the
        ' longest-call list and the trunk totals still include it.
        TestDb.AddCall(#3/15/2024 3:00:00 PM#, "00:03:20", "203", "T2", "2120000", 0.5)
        ' Dated 2 April, this call falls outside every March range. Its 9.0 cost would otherwise
        ' top the highest-cost list.
        TestDb.AddCall(#4/2/2024 10:00:00 AM#, "00:10:00", "201", "T1", "2123456", 9.0)
        ' The main form is built only after the rows exist, and every test disposes it at its end.
        Return TestApp.StartMainForm()
    End Function

    ''' <summary>
    ''' Clicks a report button (no message box may show), then reads the report window that opened:
    ''' its title and criteria are checked, its rows returned, and it is closed.
    ''' </summary>
    Private Function RunReport(ByVal frm As frm_Main, ByVal btn As Button, ByVal strTitle As String, ByVal strCriteria As String) As DataTable
        Dim frmReport As frm_Rapor = Nothing
        Dim dtRows As DataTable
        ' The handler is found by the name btn.Name & "_Click" and invoked with the button as
        ' sender. WithDialogs answers OK to any message box and returns what it saw, so an empty
        ' list means the handler raised no message.
        Dim lstSeen As List(Of String) = TestApp.WithDialogs(Sub() TestApp.CallMember(frm, btn.Name & "_Click", btn, EventArgs.Empty), TestApp.Answer(DialogResult.OK))
        Assert.Empty(lstSeen)
        ' If several frm_Rapor windows were open, the last one met in OpenForms would be taken.
        ' Each run closes its window, so a second run in the same test finds only its own.
        For Each frmOpen As Form In Application.OpenForms
            If TypeOf frmOpen Is frm_Rapor Then frmReport = frmOpen
        Next
        Assert.NotNull(frmReport)
        Assert.Equal(strTitle, frmReport.rpv_Rapor.lblTitle.Text)
        ' Contains is used rather than Equal because the criteria text holds several lines (dates,
        ' direction, call type), and each test checks only the part its settings affect.
        Assert.Contains(strCriteria, frmReport.rpv_Rapor.txtFormulas.Text)
        ' The grid's table is taken before Close and Dispose so the caller can still read it
        ' afterwards.
        dtRows = frmReport.rpv_Rapor.grdRows.DataSource
        frmReport.Close()
        frmReport.Dispose()
        Return dtRows
    End Function

    ''' <summary>
    ''' 1 to 31 March takes in the five March calls and leaves out the 2 April one.
    ''' </summary>
    Private Sub SetMarch(ByVal dtp1 As DateTimePicker, ByVal dtp2 As DateTimePicker)
        dtp1.Value = #3/1/2024#
        dtp2.Value = #3/31/2024#
    End Sub

    ''' <summary>
    ''' Each row becomes "a|b|c" and rows are joined by " / ", so a whole report compares as one
    ''' string. An empty field shows as nothing between two bars, as with T2's name.
    ''' </summary>
    Private Function RowText(ByVal dtRows As DataTable) As String
        Dim lstRows As New List(Of String)
        For Each drRow As DataRow In dtRows.Rows
            lstRows.Add(String.Join("|", Array.ConvertAll(drRow.ItemArray, Function(o) CStr(o))))
        Next
        Return String.Join(" / ", lstRows)
    End Function

    <Fact>
    Public Sub CostReportSumsEachUsersOutgoingCalls()
        Dim frm As frm_Main = StartCompany()
        SetMarch(frm.dtp_Rapor1_Tarih1, frm.dtp_Rapor1_Tarih2)
        ' With Outgoing chosen, Ada's 1.5 and 2.5 give 4 and Bob keeps only his 7.25 call. The
        ' call from 203 has no user and drops out.
        frm.rad_Rapor1_YonDis.Checked = True
        Dim dtRows As DataTable = RunReport(frm, frm.btn_Genel_Rapor1_RaporAl, "Cost Report", "Call Direction: Outgoing")
        ' rptGlobalReport holds the report object the handler left behind; its type tells which
        ' report class the button chose.
        Assert.IsType(Of rpt_Genel_Ucret)(rptGlobalReport)
        ' The work table carries a fourth field that the shown grid does not, so fld4 (Ada 1, Bob
        ' 2) is compared only here.
        Assert.Equal("Ada|Lovelace|4|1 / Bob|Byte|7.25|2", RowText(TestDb.Rows("SELECT fld1, fld2, fld3, fld4 FROM report_table1 ORDER BY fld1")))
        Assert.Equal("Ada|Lovelace|4 / Bob|Byte|7.25", RowText(dtRows))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DurationReportKeepsTheTickedCallTypes()
        Dim frm As frm_Main = StartCompany()
        SetMarch(frm.dtp_Rapor2_Tarih1, frm.dtp_Rapor2_Tarih2)
        ' Ticking Long Distance and Mobile Phone keeps Ada's 300-second 0312 call and Bob's
        ' 120-second 0532 call. Bob's international call and both local calls are left out, and
        ' the criteria list the ticked types joined by commas.
        frm.chk_Rapor2_Sehirlerarasi.Checked = True
        frm.chk_Rapor2_CepTelefonu.Checked = True
        Dim dtRows As DataTable = RunReport(frm, frm.btn_Genel_Rapor2_RaporAl, "Duration Report", "Call Type: Long Distance, Mobile Phone")
        Assert.IsType(Of rpt_Genel_Sure)(rptGlobalReport)
        Assert.Equal("Ada|Lovelace|300 / Bob|Byte|120", RowText(dtRows))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub AverageDurationReportDividesByDaysWithCalls()
        Dim frm As frm_Main = StartCompany()
        SetMarch(frm.dtp_Rapor3_Tarih1, frm.dtp_Rapor3_Tarih2)
        ' With no option changed, the criteria show the dates as dd/MM/yyyy and the defaults
        ' Incoming+Outgoing and All.
        Dim dtRows As DataTable = RunReport(frm, frm.btn_Genel_Rapor3_RaporAl, "Average Duration Report", "Date Interval: 01/03/2024 - 31/03/2024" & Environment.NewLine & "Call Direction: Incoming+Outgoing" & Environment.NewLine & "Call Type: All")
        Assert.IsType(Of rpt_Genel_OrtalamaSure)(rptGlobalReport)
        ' Ada: 100 + 300 seconds on two days; Bob: 30 + 120 on two days.
        Assert.Equal("Ada|Lovelace|200 / Bob|Byte|75", RowText(dtRows))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub HighestDurationReportListsTheLongestCalls()
        Dim frm As frm_Main = StartCompany()
        SetMarch(frm.dtp_Rapor4_Tarih1, frm.dtp_Rapor4_Tarih2)
        ' Of the March durations 300, 200, 120, 100 and 30, a count of 2 keeps 300 and 200.
        frm.txt_Rapor4_AramaAdedi.Text = "2"
        Dim dtRows As DataTable = RunReport(frm, frm.btn_Genel_Rapor4_RaporAl, "Call Report - Highest Durations", "Number of Calls: 2")
        Assert.IsType(Of rpt_Genel_EnUzunAramalar)(rptGlobalReport)
        ' The 203 row has empty name and phonebook fields because 203 has no user and 2120000 has
        ' no pb_item row. 03121234567 is matched to Cem Can Acme from the phonebook.
        Assert.Equal("201|Ada Lovelace|2024-03-11|09:30:00|00:05:00|0|T1|03121234567|Cem Can Acme|2.5 / 203||2024-03-15|15:00:00|00:03:20|0|T2|2120000||0.5", _
            RowText(TestDb.Rows("SELECT internal, name, calldate, calltime, callduration, direction, trunk, phonenumber, phonebook, cost FROM report_table4 ORDER BY callduration DESC")))
        Assert.Equal(2, dtRows.Rows.Count)
        Assert.Equal("00:05:00", dtRows.Rows(0)("callduration"))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub HighestCostReportListsTheDearestCalls()
        Dim frm As frm_Main = StartCompany()
        SetMarch(frm.dtp_Rapor5_Tarih1, frm.dtp_Rapor5_Tarih2)
        ' The three dearest March calls are 7.25, 3 and 2.5. Bob's call with the trailing 1 counts
        ' because no direction is chosen here, and April's 9.0 is out of range.
        frm.txt_Rapor5_AramaAdedi.Text = "3"
        Dim dtRows As DataTable = RunReport(frm, frm.btn_Genel_Rapor5_RaporAl, "Call Report - Highest Costs", "Number of Calls: 3")
        Assert.IsType(Of rpt_Genel_EnPahaliAramalar)(rptGlobalReport)
        ' ToTable(False, "cost") keeps only the cost column, so the check ignores the other
        ' fields.
        Assert.Equal("7.25 / 3 / 2.5", RowText(dtRows.DefaultView.ToTable(False, "cost")))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ExternalLinesReportTotalsEachTrunk()
        Dim frm As frm_Main = StartCompany()
        SetMarch(frm.dtp_Rapor6_Tarih1, frm.dtp_Rapor6_Tarih2)
        Dim dtRows As DataTable = RunReport(frm, frm.btn_Genel_Rapor6_RaporAl, "External Lines Report", "Call Direction: Incoming+Outgoing")
        Assert.IsType(Of rpt_Genel_Hatlar)(rptGlobalReport)
        ' T1 sums 1.5 + 2.5 + 3 = 7 and 100 + 300 + 120 = 520 seconds over three calls. T2 sums
        ' 7.25 + 0.5 = 7.75 and 30 + 200 = 230 over two calls, with an empty name.
        Assert.Equal("T1|Main line|3|7|520 / T2||2|7.75|230", RowText(dtRows))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DepartmentReportTotalsEachUserUnderTheDepartment()
        Dim frm As frm_Main = StartCompany()
        SetMarch(frm.dtp_Rapor7_Tarih1, frm.dtp_Rapor7_Tarih2)
        Dim dtRows As DataTable = RunReport(frm, frm.btn_Genel_Rapor7_RaporAl, "Department Report", "Call Type: All")
        Assert.IsType(Of rpt_Genel_Departmanlar)(rptGlobalReport)
        ' Bob has no department, so his row comes first with an empty department field. His totals
        ' are 7.25 + 3 = 10.25 and 30 + 120 = 150, and the call from 203 appears in neither row.
        Assert.Equal("|Bob Byte|2|10.25|150 / Sales|Ada Lovelace|2|4|400", RowText(dtRows))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub CallTypeRatiosCountEachType()
        Dim frm As frm_Main = StartCompany()
        SetMarch(frm.dtp_Rapor8_Tarih1, frm.dtp_Rapor8_Tarih2)
        ' The report runs inside WithDecimalComma, so the handler works under a decimal-comma
        ' setting. The rows are turned to text only after it returns.
        Dim dtRows As DataTable = TestApp.WithDecimalComma(Function() RunReport(frm, frm.btn_Genel_Rapor8_RaporAl, "Call Ratios By Call Type", "Call Direction: Incoming+Outgoing"))
        Assert.IsType(Of rpt_Genel_AramaYonuOranRaporu)(rptGlobalReport)
        Assert.Equal(8, dtRows.Rows.Count)
        ' Sorting the view by isimsoyad makes the check independent of the order in which the
        ' report fills its eight rows, four of which have no calls.
        dtRows.DefaultView.Sort = "isimsoyad"
        ' Local sums 2123456 and 2120000: 1.5 + 0.5 = 2 and 100 + 200 = 300 seconds.
        Assert.Equal("Information Services|0|0|0 / International|1|7.25|30 / Internet|0|0|0 / Local|2|2|300 / Long Distance|1|2.5|300 / " & _
            "Mobile Phone|1|3|120 / Operator Services|0|0|0 / Toll-Free Services|0|0|0", RowText(dtRows.DefaultView.ToTable()))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub LongDistanceAndInternationalSummariesTakeTheirCallsOnly()
        Dim frm As frm_Main = StartCompany()
        SetMarch(frm.dtp_Rapor9_Tarih1, frm.dtp_Rapor9_Tarih2)
        ' Only Ada's 03121234567 call is long distance, giving 2.5 and 300 seconds under Sales.
        Assert.Equal("Sales|Ada Lovelace|1|2.5|300", RowText(RunReport(frm, frm.btn_Genel_Rapor9_RaporAl, "Long Distance Calls Summary", "Call Direction: Incoming+Outgoing")))
        Assert.IsType(Of rpt_Genel_Sehirlerarasi)(rptGlobalReport)
        SetMarch(frm.dtp_Rapor10_Tarih1, frm.dtp_Rapor10_Tarih2)
        ' Only Bob's 00441234567 call is international. Bob has no department, so that field is
        ' empty.
        Assert.Equal("|Bob Byte|1|7.25|30", RowText(RunReport(frm, frm.btn_Genel_Rapor10_RaporAl, "International Calls Summary", "Call Direction: Incoming+Outgoing")))
        Assert.IsType(Of rpt_Genel_Milletlerarasi)(rptGlobalReport)
        ' After both summaries have run, the work table holds one row, so rows are not kept across
        ' the two runs.
        Assert.Equal(1L, TestDb.Scalar("SELECT COUNT(*) FROM report_table2"))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub BriefReportGivesEachUserTheCategoriesAndTotals()
        Dim frm As frm_Main = StartCompany()
        SetMarch(frm.dtp_Rapor11_Tarih1, frm.dtp_Rapor11_Tarih2)
        ' The brief report gives users with no department a fixed label, where the department
        ' report leaves the field empty.
        Dim dtRows As DataTable = TestApp.WithDecimalComma(Function() RunReport(frm, frm.btn_Genel_Rapor11_RaporAl, "Brief Report", "Call Direction: Incoming+Outgoing"))
        Assert.IsType(Of rpt_Genel_OzetRapor)(rptGlobalReport)
        ' Local, long distance, international, mobile, total: number, cost, seconds each.
        Assert.Equal("Departman Harici Kullanıcılar|Bob Byte|0|0|0|0|0|0|1|7.25|30|1|3|120|2|10.25|150 / " & _
            "Sales|Ada Lovelace|1|1.5|100|1|2.5|300|0|0|0|0|0|0|2|4|400", RowText(dtRows))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub AReportOverADateRangeWithNoCallsIsEmpty()
        Dim frm As frm_Main = StartCompany()
        SetMarch(frm.dtp_Rapor1_Tarih1, frm.dtp_Rapor1_Tarih2)
        ' The first run fills report_table1, so the zero count after the second run shows that a
        ' run clears what the previous one left.
        RunReport(frm, frm.btn_Genel_Rapor1_RaporAl, "Cost Report", "Call Type: All")
        frm.dtp_Rapor1_Tarih1.Value = #1/1/2023#
        frm.dtp_Rapor1_Tarih2.Value = #1/31/2023#
        ' January 2023 holds no calls, yet the report still opens without a message box and with
        ' an empty table.
        Assert.Equal(0, RunReport(frm, frm.btn_Genel_Rapor1_RaporAl, "Cost Report", "Date Interval: 01/01/2023 - 31/01/2023").Rows.Count)
        Assert.Equal(0L, TestDb.Scalar("SELECT COUNT(*) FROM report_table1"))
        frm.Dispose()
    End Sub

End Class
