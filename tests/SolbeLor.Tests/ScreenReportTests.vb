''' <summary>
''' The reports of the department, user, extension, account code and external line screens: each
''' ticks items in its list, clicks its button and reads the rows its work table holds.
''' </summary>
Public Class ScreenReportTests

    ''' <summary>
    ''' Two departments, two users with an extension each, two account codes, two lines, four call
    ''' types by number pattern, and five calls, one of them outside March 2024.
    ''' </summary>
    Private Function StartWithCalls() As frm_Main
        ' Each report test starts from an empty database, so the rows below are the only data the
        ' work tables can draw on.
        TestDb.Reset()
        ' The four patterns split the called numbers into types: 2123456 and 2999999 fall under
        ' '2*' (reported as Local), 05321234567 under '05*' (Mobile Phone) and 00441234 under
        ' '00*' (International). No call matches '03*', so that type's share is 0 in every ratio
        ' report.
        TestDb.ExecuteScript("INSERT INTO dep_main (id, department) VALUES (1, 'Sales');" & vbLf & _
            "INSERT INTO dep_main (id, department) VALUES (2, 'Support');" & vbLf & _
            "INSERT INTO usr_main (id, usr_name, usr_lastname) VALUES (1, 'Ada', 'Lovelace');" & vbLf & _
            "INSERT INTO usr_main (id, usr_name, usr_lastname) VALUES (2, 'Alan', 'Turing');" & vbLf & _
            "INSERT INTO usr_department (usr_id, dep_id) VALUES (1, 1);" & vbLf & _
            "INSERT INTO usr_department (usr_id, dep_id) VALUES (2, 2);" & vbLf & _
            "INSERT INTO int_main (id, internal) VALUES (1, '201');" & vbLf & _
            "INSERT INTO int_main (id, internal) VALUES (2, '202');" & vbLf & _
            "INSERT INTO usr_internal (usr_id, int_id) VALUES (1, 1);" & vbLf & _
            "INSERT INTO usr_internal (usr_id, int_id) VALUES (2, 2);" & vbLf & _
            "INSERT INTO acc_main (id, accountcode) VALUES (1, 'A1');" & vbLf & _
            "INSERT INTO acc_main (id, accountcode) VALUES (2, 'A2');" & vbLf & _
            "INSERT INTO tnk_main (id, tnk_trunk, tnk_name) VALUES (1, 'T1', 'Line One');" & vbLf & _
            "INSERT INTO tnk_main (id, tnk_trunk, tnk_name) VALUES (2, 'T2', 'Line Two');" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (0, '2*', 1);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (1, '03*', 1);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (2, '00*', 1);" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (3, '05*', 1);" & vbLf)
        ' The arguments run date, duration, extension, line, number, cost, a direction flag and
        ' account code. The call with flag 1 is the one the incoming-direction reports find, and
        ' the calls with 0 are the outgoing ones. Extension 201 belongs to Ada in Sales, 202 to
        ' Alan in Support.
        TestDb.AddCall(#3/4/2024 10:00:00 AM#, "00:01:40", "201", "T1", "2123456", 4.5, 0, "A1")
        TestDb.AddCall(#3/5/2024 11:00:00 AM#, "00:03:20", "201", "T1", "05321234567", 1.0, 0, "A1")
        TestDb.AddCall(#3/4/2024 12:00:00 PM#, "00:10:00", "202", "T2", "00441234", 10.0, 0, "A2")
        TestDb.AddCall(#3/4/2024 1:00:00 PM#, "00:00:30", "202", "T2", "2999999", 0.0, 1, "A2")
        ' This April call lies outside the March interval that RunReport sets, so its 99.0 cost
        ' and hour-long duration must show up in no result.
        TestDb.AddCall(#4/1/2024 9:00:00 AM#, "01:00:00", "201", "T1", "2123456", 99.0, 0, "A1")
        Return TestApp.StartMainForm()
    End Function

    ''' <summary>
    ''' Sets March 2024 on the panel's date pickers, ticks the given items of its list (all when none
    ''' is given), clicks its button and closes the report window; returns the window's title, or
    ''' Nothing when no report window opened.
    ''' </summary>
    Private Function RunReport(ByVal frm As frm_Main, ByVal strPanel As String, ByVal ParamArray intItems() As Integer) As String
        Dim strTitle As String = Nothing
        ' The field name joins the panel name with its first segment, so Departmanlar_Rapor1 gives
        ' _clb_Departmanlar_Rapor1_Departmanlar; the leading underscore is the field Visual Basic
        ' keeps behind a WithEvents control.
        Dim clbList As CheckedListBox = TestApp.GetField(frm, "_clb_" & strPanel & "_" & strPanel.Split("_"c)(0))
        ' Both ends of the interval are set on each run, so the result never depends on the dates
        ' the pickers start with.
        CType(TestApp.GetField(frm, "_dtp_" & strPanel & "_Tarih1"), DateTimePicker).Value = #3/1/2024#
        CType(TestApp.GetField(frm, "_dtp_" & strPanel & "_Tarih2"), DateTimePicker).Value = #3/31/2024#
        For i As Integer = 0 To clbList.Items.Count - 1
            ' With no indexes every item is ticked. An index that no item has, such as -1, matches
            ' none and leaves the whole list unticked.
            clbList.SetItemChecked(i, intItems.Length = 0 OrElse Array.IndexOf(intItems, i) >= 0)
        Next
        ' The handler is called with a Nothing sender, and any message box it raises is answered
        ' with OK so the run does not wait on it.
        TestApp.WithDialogs(Sub() TestApp.CallMember(frm, "btn_" & strPanel & "_RaporAl_Click", Nothing, EventArgs.Empty), TestApp.Answer(DialogResult.OK))
        ' The report window is looked up among the open forms. Its title comes from the shared
        ' report object and is read before the window is closed, so the next run opens a fresh
        ' one.
        For Each frmOpen As Form In Application.OpenForms
            If TypeOf frmOpen Is frm_Rapor Then
                strTitle = rptGlobalReport.SummaryInfo.ReportTitle
                frmOpen.Close()
                Exit For
            End If
        Next
        Return strTitle
    End Function

    ''' <summary>The rows of report_table1 as "fld1|fld2|fld3".</summary>
    Private Function Table1() As List(Of String)
        Dim lstRows As New List(Of String)
        ' Ordering by the first two fields gives a fixed row order, so tests can compare whole
        ' arrays.
        For Each drw As DataRow In TestDb.Rows("SELECT fld1, fld2, fld3 FROM report_table1 ORDER BY fld1, fld2").Rows
            ' The invariant culture keeps the decimal point, so 4.5 + 1.0 reads 5.5 and 10.0 reads
            ' 10 whatever the machine's locale.
            lstRows.Add(drw("fld1") & "|" & drw("fld2") & "|" & CDbl(drw("fld3")).ToString(Globalization.CultureInfo.InvariantCulture))
        Next
        Return lstRows
    End Function

    ''' <summary>
    ''' An item of a ratio report has a row for each of the 4 call types with patterns; strShares are
    ''' those above 0.
    ''' </summary>
    Private Sub AssertRatios(ByVal lstRows As List(Of String), ByVal strItem As String, ByVal ParamArray strShares() As String)
        ' Rows are picked by the item text followed by the separator, so an item name that begins
        ' another one does not pull in that item's rows.
        Dim lstItem As List(Of String) = lstRows.FindAll(Function(s) s.StartsWith(strItem & "|"))
        ' Every type with a pattern has a row even at 0%, hence exactly 4 per item.
        Assert.Equal(4, lstItem.Count)
        ' Shares of 0 print as a bare 0 and are dropped. A share such as 10 is kept, because its
        ' text ends in 10, not |0.
        Assert.Equal(strShares, lstItem.FindAll(Function(s) Not s.EndsWith("|0")).ToArray())
    End Sub

    ''' <summary>The rows of report_table4 as "name|internal|calldate|calltime|callduration|phonenumber|cost".</summary>
    Private Function Table4() As List(Of String)
        Dim lstRows As New List(Of String)
        For Each drw As DataRow In TestDb.Rows("SELECT name, internal, calldate, calltime, callduration, phonenumber, cost FROM report_table4 ORDER BY name").Rows
            ' Each column is converted with the invariant culture and joined in SELECT order,
            ' giving strings such as Sales|201|2024-03-05|11:00:00|00:03:20|05321234567|1.
            lstRows.Add(String.Join("|", Array.ConvertAll(drw.ItemArray, Function(o) Convert.ToString(o, Globalization.CultureInfo.InvariantCulture))))
        Next
        Return lstRows
    End Function

    <Fact>
    Public Sub DepartmentCostSumsTheCallsOfItsUsersInTheInterval()
        Dim frm As frm_Main = StartWithCalls()
        ' Sales sums 4.5 + 1.0 = 5.5 from its two March calls and Support 10.0 + 0.0 = 10; the
        ' April 99.0 stays out.
        Assert.Equal("Cost Report", RunReport(frm, "Departmanlar_Rapor1"))
        Assert.Equal({"Sales||5.5", "Support||10"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DepartmentDurationOfOutgoingCalls()
        Dim frm As frm_Main = StartWithCalls()
        frm.rad_Departmanlar_Rapor2_YonDis.Checked = True
        Assert.Equal("Duration Report", RunReport(frm, "Departmanlar_Rapor2"))
        ' Only outgoing calls count: Sales 100 + 200 = 300 seconds and Support 600, leaving out
        ' Alan's 30-second incoming call.
        Assert.Equal({"Sales||300", "Support||600"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DepartmentAverageDurationDividesByActiveDays()
        Dim frm As frm_Main = StartWithCalls()
        Assert.Equal("Average Duration Report", RunReport(frm, "Departmanlar_Rapor3"))
        ' Sales has 300 seconds over two days with calls, 4 and 5 March, giving 150. Support's 600
        ' + 30 seconds fall on one day, giving 630.
        Assert.Equal({"Sales||150", "Support||630"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DepartmentHighestDurationsKeepsTheLongestCallsOfEachDepartment()
        Dim frm As frm_Main = StartWithCalls()
        ' Keeping one call per department leaves the 200-second call for Sales and the 600-second
        ' one for Support.
        frm.txt_Departmanlar_Rapor4_AramaAdedi.Text = "1"
        Assert.Equal("Call Report - Highest Durations", RunReport(frm, "Departmanlar_Rapor4"))
        Assert.Equal({"Sales|201|2024-03-05|11:00:00|00:03:20|05321234567|1", "Support|202|2024-03-04|12:00:00|00:10:00|00441234|10"}, Table4())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DepartmentHighestCostsOfTheTickedDepartmentAndCallType()
        Dim frm As frm_Main = StartWithCalls()
        frm.chk_Departmanlar_Rapor5_Sehirici.Checked = True
        ' Only Sales is ticked and only the local type is chosen, so just the 4.5 call to 2123456
        ' remains.
        Assert.Equal("Call Report - Highest Costs", RunReport(frm, "Departmanlar_Rapor5", 0))
        Assert.Equal({"Sales|201|2024-03-04|10:00:00|00:01:40|2123456|4.5"}, Table4())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DepartmentCallRatiosByCallType()
        Dim frm As frm_Main = StartWithCalls()
        Assert.Equal("Call Ratios By Call Type", RunReport(frm, "Departmanlar_Rapor6"))
        Dim lstRows As List(Of String) = Table1()
        ' Two departments times four call types give 8 rows. Each department's two calls split
        ' 50/50 between their two types.
        Assert.Equal(8, lstRows.Count)
        AssertRatios(lstRows, "Sales", "Sales|Local|50", "Sales|Mobile Phone|50")
        AssertRatios(lstRows, "Support", "Support|International|50", "Support|Local|50")
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub UsersCostOfLocalCalls()
        Dim frm As frm_Main = StartWithCalls()
        frm.chk_Kullanicilar_Rapor1_Sehirici.Checked = True
        Assert.Equal("Cost Report", RunReport(frm, "Kullanicilar_Rapor1"))
        ' Alan appears with 0 because his only local call cost 0.0, while Ada's local call cost
        ' 4.5.
        Assert.Equal({"Ada|Lovelace|4.5", "Alan|Turing|0"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub UsersDurationOfIncomingCalls()
        Dim frm As frm_Main = StartWithCalls()
        frm.rad_Kullanicilar_Rapor2_YonIc.Checked = True
        Assert.Equal("Duration Report", RunReport(frm, "Kullanicilar_Rapor2"))
        ' Only Alan has an incoming call, so Ada gets no row.
        Assert.Equal({"Alan|Turing|30"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub UsersCallRatiosOfOutgoingCalls()
        Dim frm As frm_Main = StartWithCalls()
        frm.rad_Kullanicilar_Rapor4_YonDis.Checked = True
        Assert.Equal("Call Ratios By Call Type", RunReport(frm, "Kullanicilar_Rapor4"))
        Dim lstRows As List(Of String) = Table1()
        AssertRatios(lstRows, "Ada Lovelace", "Ada Lovelace|Local|50", "Ada Lovelace|Mobile Phone|50")
        ' Alan's single outgoing call is international, so it takes the whole 100%.
        AssertRatios(lstRows, "Alan Turing", "Alan Turing|International|100")
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub UsersAverageDurationOfOutgoingLocalCalls()
        Dim frm As frm_Main = StartWithCalls()
        frm.rad_Kullanicilar_Rapor3_YonDis.Checked = True
        frm.chk_Kullanicilar_Rapor3_Sehirici.Checked = True
        Assert.Equal("Average Duration Report", RunReport(frm, "Kullanicilar_Rapor3"))
        ' Ada's one outgoing local call, 100 seconds on one day, gives an average of 100. Alan's
        ' only local call is incoming.
        Assert.Equal({"Ada|Lovelace|100"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ExtensionsCostOfTheTickedExtension()
        Dim frm As frm_Main = StartWithCalls()
        ' Index 1 ticks only extension 202, whose calls cost 10.0 + 0.0.
        Assert.Equal("Cost Report", RunReport(frm, "Dahililer_Rapor1", 1))
        Assert.Equal({"202||10"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ExtensionsDurationOfMobileAndInternationalCalls()
        Dim frm As frm_Main = StartWithCalls()
        frm.chk_Dahililer_Rapor2_CepTelefonu.Checked = True
        frm.chk_Dahililer_Rapor2_Milletlerarasi.Checked = True
        Assert.Equal("Duration Report", RunReport(frm, "Dahililer_Rapor2"))
        ' Extension 201 has the 200-second mobile call and 202 the 600-second international one.
        Assert.Equal({"201||200", "202||600"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ExtensionsCallRatiosByCallType()
        Dim frm As frm_Main = StartWithCalls()
        Assert.Equal("Call Ratios By Call Type", RunReport(frm, "Dahililer_Rapor4"))
        AssertRatios(Table1(), "201", "201|Local|50", "201|Mobile Phone|50")
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ExtensionsAverageDurationOfMobileCalls()
        Dim frm As frm_Main = StartWithCalls()
        frm.chk_Dahililer_Rapor3_CepTelefonu.Checked = True
        Assert.Equal("Average Duration Report", RunReport(frm, "Dahililer_Rapor3"))
        ' Only 201 made a mobile call, 200 seconds on a single day.
        Assert.Equal({"201||200"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub AccountCodesCostOfOutgoingCalls()
        Dim frm As frm_Main = StartWithCalls()
        frm.rad_KullaniciKodlari_Rapor1_YonDis.Checked = True
        Assert.Equal("Cost Report", RunReport(frm, "KullaniciKodlari_Rapor1"))
        ' Outgoing costs are A1 4.5 + 1.0 and A2 10.0; A2's incoming call costs 0 either way.
        Assert.Equal({"A1||5.5", "A2||10"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub AccountCodesDurationOfTheTickedCode()
        Dim frm As frm_Main = StartWithCalls()
        ' Index 0 ticks A1 alone, which has 100 + 200 seconds.
        Assert.Equal("Duration Report", RunReport(frm, "KullaniciKodlari_Rapor2", 0))
        Assert.Equal({"A1||300"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub AccountCodesCallRatiosOfIncomingCalls()
        Dim frm As frm_Main = StartWithCalls()
        frm.rad_KullaniciKodlari_Rapor4_YonIc.Checked = True
        Assert.Equal("Call Ratios By Call Type", RunReport(frm, "KullaniciKodlari_Rapor4"))
        Dim lstRows As List(Of String) = Table1()
        ' Only A2 has an incoming call, so only its 4 rows are written, with its one local call
        ' holding 100%.
        Assert.Equal(4, lstRows.Count)
        AssertRatios(lstRows, "A2", "A2|Local|100")
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub AccountCodesAverageDurationOfIncomingCalls()
        Dim frm As frm_Main = StartWithCalls()
        frm.rad_KullaniciKodlari_Rapor3_YonIc.Checked = True
        Assert.Equal("Average Duration Report", RunReport(frm, "KullaniciKodlari_Rapor3"))
        Assert.Equal({"A2||30"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub LinesCostOfMobileCalls()
        Dim frm As frm_Main = StartWithCalls()
        frm.chk_Hatlar_Rapor1_CepTelefonu.Checked = True
        Assert.Equal("Cost Report", RunReport(frm, "Hatlar_Rapor1"))
        ' The mobile call went out on T1 and cost 1.0.
        Assert.Equal({"T1|Line One|1"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub LinesDurationOfTheTickedLine()
        Dim frm As frm_Main = StartWithCalls()
        Assert.Equal("Duration Report", RunReport(frm, "Hatlar_Rapor2", 1))
        ' T2 carries 600 + 30 seconds.
        Assert.Equal({"T2|Line Two|630"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub LinesCallRatiosByCallType()
        Dim frm As frm_Main = StartWithCalls()
        Assert.Equal("Call Ratios By Call Type", RunReport(frm, "Hatlar_Rapor4"))
        AssertRatios(Table1(), "T2 Line Two", "T2 Line Two|International|50", "T2 Line Two|Local|50")
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub LinesAverageDurationDividesByActiveDays()
        Dim frm As frm_Main = StartWithCalls()
        Assert.Equal("Average Duration Report", RunReport(frm, "Hatlar_Rapor3"))
        ' T1's 300 seconds spread over two days give 150, and T2's 630 seconds fall on one day.
        Assert.Equal({"T1|Line One|150", "T2|Line Two|630"}, Table1())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub NothingTickedEmptiesTheWorkTableOfTheLastReport()
        Dim frm As frm_Main = StartWithCalls()
        ' The first run fills the work table, so the empty result of the second run shows the
        ' table is cleared when nothing is ticked.
        RunReport(frm, "Hatlar_Rapor1")
        ' The -1 index leaves the list unticked. The report still opens with its title, and its
        ' criteria text lists the lines as -None-.
        Assert.Equal("Cost Report", RunReport(frm, "Hatlar_Rapor1", -1))
        Assert.Empty(Table1())
        Assert.Contains("Lines: -None-", strRaporKriterleri)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub AFailingWorkTableShowsTheErrorAndNoReport()
        Dim frm As frm_Main = StartWithCalls()
        ' Dropping the work table makes the report's write fail, and that failure must end in one
        ' error message and no report window.
        TestDb.Execute("DROP TABLE report_table1")
        frm.clb_Kullanicilar_Rapor1_Kullanicilar.SetItemChecked(0, True)
        Dim lstSeen As List(Of String) = TestApp.WithDialogs(Sub() TestApp.CallMember(frm, "btn_Kullanicilar_Rapor1_RaporAl_Click", Nothing, EventArgs.Empty), TestApp.Answer(DialogResult.OK))
        Assert.Equal(1, lstSeen.Count)
        ' StartsWith lets the message carry more text after its fixed opening.
        Assert.StartsWith("Error!: An Error Occured While Deleting A Record", lstSeen(0))
        For Each frmOpen As Form In Application.OpenForms
            Assert.False(TypeOf frmOpen Is frm_Rapor)
        Next
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub SelectAllAndClearLinksTickAndUntickTheirList()
        Dim frm As frm_Main = StartWithCalls()
        ' Each of these panels lists two items (the seeded extensions, lines or account codes), so
        ' select-all must tick 2 and clear must leave 0.
        For Each strPanel As String In New String() {"Dahililer_Rapor4", "Hatlar_Rapor1", "Hatlar_Rapor2", "Hatlar_Rapor3", "Hatlar_Rapor4", "KullaniciKodlari_Rapor1", "KullaniciKodlari_Rapor2", "KullaniciKodlari_Rapor3", "KullaniciKodlari_Rapor4"}
            Dim clbList As CheckedListBox = TestApp.GetField(frm, "_clb_" & strPanel & "_" & strPanel.Split("_"c)(0))
            ' The link handlers are called with Nothing for both the sender and the event
            ' arguments.
            TestApp.CallMember(frm, "llb_" & strPanel & "_TumunuSec_LinkClicked", Nothing, Nothing)
            Assert.Equal(2, clbList.CheckedItems.Count)
            TestApp.CallMember(frm, "llb_" & strPanel & "_Temizle_LinkClicked", Nothing, Nothing)
            Assert.Equal(0, clbList.CheckedItems.Count)
        Next
        frm.Dispose()
    End Sub

End Class
