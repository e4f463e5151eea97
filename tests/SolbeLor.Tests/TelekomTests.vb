Imports AxMSFlexGridLib

''' <summary>The Telekomlar panel: the operator tree, its edit menu, the prefix price list and the tariff calendar.</summary>
Public Class TelekomTests

    ''' <summary>
    ''' Fixed keys let the tests query rows by key and seed linked rows in other tables.
    ''' </summary>
    Private Const OperatorKey As String = "0a1b2c3d-0000-4000-8000-000000000001"
    Private Const TariffKey As String = "0a1b2c3d-0000-4000-8000-000000000002"
    Private Const PeakKey As String = "0a1b2c3d-0000-4000-8000-000000000003"
    Private Const OffPeakKey As String = "0a1b2c3d-0000-4000-8000-000000000004"

    ''' <summary>One operator with one tariff and its two prefix tables.</summary>
    Private Sub AddTariff(ByVal intFixed As Integer)
        ' intFixed goes to isfixed; 1 marks the operator's items as fixed, which the delete test
        ' relies on.
        TestDb.Execute("INSERT INTO blOperator (operator_key, name, description, isfixed) VALUES (?, 'Telco', '', ?)", OperatorKey, intFixed)
        TestDb.Execute("INSERT INTO blTariffDescription (tariff_key, operator_key, name, description) VALUES (?, ?, 'Business', '')", TariffKey, OperatorKey)
        TestDb.Execute("INSERT INTO blPrefixDescription (prefix_key, tariff_key, name, description) VALUES (?, ?, 'Peak', 'day')", PeakKey, TariffKey)
        TestDb.Execute("INSERT INTO blPrefixDescription (prefix_key, tariff_key, name, description) VALUES (?, ?, 'OffPeak', '')", OffPeakKey, TariffKey)
    End Sub

    ''' <summary>Clicks a tree node with the left button, as the user does.</summary>
    Private Sub ClickNode(ByVal frm As frm_Main, ByVal tnNode As TreeNode)
        ' Node Bounds are only meaningful for visible nodes, so the tree is expanded before a
        ' point inside a node is computed.
        frm.tvOperator.ExpandAll()
        ' The point lies 2 pixels inside the node's top-left corner, so the handler's hit test
        ' finds this node.
        TestApp.CallMember(frm, "tvOperator_MouseDown", frm.tvOperator, New MouseEventArgs(MouseButtons.Left, 1, tnNode.Bounds.X + 2, tnNode.Bounds.Y + 2, 0))
    End Sub

    ''' <summary>Fills frm_Edit with a name and description and saves.</summary>
    Private Function EditAnswer(ByVal strName As String, ByVal strDescription As String) As Action(Of Form)
        Return Sub(frm As Form)
                   CType(frm, frm_Edit).txt_OperatorIsmi.Text = strName
                   CType(frm, frm_Edit).txt_OperatorTanimi.Text = strDescription
                   CType(frm, frm_Edit).btn_Kaydet.PerformClick()
               End Sub
    End Function

    ''' <summary>Clicks an item of the tree menu (mni_X) and answers its dialogs.</summary>
    Private Function ClickMenu(ByVal frm As frm_Main, ByVal strItem As String, ByVal answer As Action(Of Form)) As List(Of String)
        ' The handler is called by its name with a Nothing sender, and every modal window it opens
        ' goes to answer.
        Return TestApp.WithDialogs(Sub() TestApp.CallMember(frm, strItem & "_Click", Nothing, EventArgs.Empty), answer)
    End Function

    ''' <summary>The text of a cell of a FlexGrid.</summary>
    Private Function Cell(ByVal grd As AxMSFlexGrid, ByVal intRow As Integer, ByVal intCol As Integer) As String
        ' A FlexGrid reads Text at its current cell, so this moves the grid's Row and Col as a
        ' side effect.
        grd.Row = intRow
        grd.Col = intCol
        Return grd.Text
    End Function

    ''' <summary>The colour of a cell of a FlexGrid.</summary>
    Private Function CellColor(ByVal grd As AxMSFlexGrid, ByVal intRow As Integer, ByVal intCol As Integer) As Color
        grd.Row = intRow
        grd.Col = intCol
        Return grd.CellBackColor
    End Function

    <Fact>
    Public Sub NewOperatorTariffAndPrefixTableAppearInTheTreeAndTables()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()

        ClickMenu(frm, "mni_New_NewOperator", EditAnswer("Telco", "mobile"))
        ClickMenu(frm, "mni_New_NewTariff", EditAnswer("Business", ""))
        ClickMenu(frm, "mni_New_NewPrefix", EditAnswer("Peak", "day"))

        ' A node shows "name (description)"; the empty description of the tariff in the next
        ' assertion leaves the name alone.
        Assert.Equal("Telco (mobile)", frm.tvOperator.Nodes(0).Text)
        Assert.Equal("Business", frm.tvOperator.Nodes(0).Nodes(0).Text)
        ' The newly created prefix table becomes the selected node, and the editor switches to its
        ' price list.
        Assert.Same(frm.tvOperator.Nodes(0).Nodes(0).Nodes(0), frm.tvOperator.SelectedNode)
        Assert.Equal("Peak (day)", frm.tvOperator.SelectedNode.Text)
        Assert.Equal("Prefix Table", frm.lbl_OperatorEditor_Bolum.Text)
        Dim strOperatorKey As String = CStr(TestDb.Scalar("SELECT operator_key FROM blOperator WHERE name = 'Telco' AND description = 'mobile' AND isfixed = 0"))
        Dim strTariffKey As String = CStr(TestDb.Scalar("SELECT tariff_key FROM blTariffDescription WHERE operator_key = ? AND name = 'Business'", strOperatorKey))
        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM blPrefixDescription WHERE tariff_key = ? AND name = 'Peak'", strTariffKey)))
        ' Keys are stored as GUID strings in the form Guid.ToString gives, so parsing and
        ' reprinting them changes nothing.
        Assert.Equal(New Guid(strOperatorKey).ToString, strOperatorKey)
        Assert.Equal(New Guid(strTariffKey).ToString, strTariffKey)

        ' Renaming the tariff keeps it in place and selected.
        ClickNode(frm, frm.tvOperator.Nodes(0).Nodes(0))
        ' Selecting a tariff node shows the tariff calendar, while a prefix table node shows the
        ' price list.
        Assert.Equal("Tariff Calendar", frm.lbl_OperatorEditor_Bolum.Text)
        ClickMenu(frm, "mni_Edit", EditAnswer("Home", "evening"))
        Assert.Equal("Home (evening)", frm.tvOperator.SelectedNode.Text)
        Assert.Equal("Home", TestDb.Scalar("SELECT name FROM blTariffDescription WHERE tariff_key = ?", strTariffKey))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub SavedPriceListReadsBack()
        TestDb.Reset()
        AddTariff(0)
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' Nodes(1) is Peak, since its prices are read back under PeakKey; OffPeak, added second,
        ' comes first in the tree.
        ClickNode(frm, frm.tvOperator.Nodes(0).Nodes(0).Nodes(1))
        Assert.Equal("Prefix Table", frm.lbl_OperatorEditor_Bolum.Text)

        ' The InputBox asks how many rows; two empty rows come under the header.
        TestApp.WithDialogs(Sub() TestApp.CallMember(frm, "cmdInsert_Click", frm.cmdInsert, EventArgs.Empty), _
            Sub(f As Form)
                ' The row count is typed into the input box's text box, and its accept button
                ' confirms.
                For Each ctl As Control In f.Controls
                    If TypeOf ctl Is TextBox Then ctl.Text = "2"
                Next
                CType(f.AcceptButton, Button).PerformClick()
            End Sub)
        ' The grid holds one header row plus the two new rows.
        Assert.Equal(3, frm.grdPrefix.Rows)
        frm.grdPrefix.Row = 1
        ' Columns 0 to 5 are prefix, description, start time, end time, pulse and cost, as the
        ' read-back query lists them.
        frm.grdPrefix.Col = 0 : frm.grdPrefix.Text = "0212"
        frm.grdPrefix.Col = 1 : frm.grdPrefix.Text = "Istanbul"
        ' A comma is typed here and a point in row 2; both must be saved as the numbers 0.25 and
        ' 0.5.
        frm.grdPrefix.Col = 5 : frm.grdPrefix.Text = "0,25"
        frm.grdPrefix.Row = 2
        frm.grdPrefix.Col = 0 : frm.grdPrefix.Text = "0312"
        frm.grdPrefix.Col = 2 : frm.grdPrefix.Text = "08:00"
        frm.grdPrefix.Col = 3 : frm.grdPrefix.Text = "18:00"
        frm.grdPrefix.Col = 4 : frm.grdPrefix.Text = "60"
        frm.grdPrefix.Col = 5 : frm.grdPrefix.Text = "0.5"
        ' Every window is answered Yes. A normal save opens two windows, and the error case below
        ' shows the second one carries the outcome.
        Dim lstSeen As List(Of String) = TestApp.WithDialogs(Sub() TestApp.CallMember(frm, "cmdSave_Click", frm.cmdSave, EventArgs.Empty), TestApp.Answer(DialogResult.Yes))
        Assert.Equal(2, lstSeen.Count)

        Dim dtPrices As DataTable = TestDb.Rows("SELECT prefix, description, start_time, end_time, pulse, cost FROM blPrefix WHERE prefix_key = '" & PeakKey & "' ORDER BY prefix")
        Assert.Equal(2, dtPrices.Rows.Count)
        ' Row 1 left its times and pulse empty, so the saved row has the whole day from 00:00 to
        ' 23:59 and a pulse of 0.
        Assert.Equal(New Object() {"0212", "Istanbul", "00:00", "23:59", 0.0, 0.25}, dtPrices.Rows(0).ItemArray)
        Assert.Equal(New Object() {"0312", "", "08:00", "18:00", 60.0, 0.5}, dtPrices.Rows(1).ItemArray)
        ' The grid is reloaded from the database.
        Assert.Equal(3, frm.grdPrefix.Rows)
        ' After the reload, the cost typed as "0,25" reads back with a point.
        Assert.Equal("0.25", Cell(frm.grdPrefix, 1, 5))
        ' Each data row carries its own id, from grid row 1 on.
        Assert.Equal(CLng(TestDb.Scalar("SELECT id FROM blPrefix WHERE prefix = '0212'")), CLng(frm.grdPrefix.RowData(1)))

        ' A save that the database refuses, first at the delete of the old rows, then at the insert
        ' of a row, is reported and not called successful.
        For Each strTrigger As String In New String() {"BEFORE DELETE ON blPrefix", "BEFORE INSERT ON blPrefix WHEN NEW.prefix = '0312'"}
            ' A trigger that raises ABORT makes SQLite refuse the statement. It is dropped right
            ' after each run, so the next pass starts clean.
            TestDb.Execute("CREATE TRIGGER refuse " & strTrigger & " BEGIN SELECT RAISE(ABORT, 'refused'); END")
            lstSeen = TestApp.WithDialogs(Sub() TestApp.CallMember(frm, "cmdSave_Click", frm.cmdSave, EventArgs.Empty), TestApp.Answer(DialogResult.Yes))
            TestDb.Execute("DROP TRIGGER refuse")
            Assert.Equal(2, lstSeen.Count)
            Assert.StartsWith("Error!: An Error Occured While", lstSeen(1))
        Next
        ' One price row is left. The first refused save deleted nothing. The second deleted both
        ' rows, then had its insert of 0312 refused, so only the other row was kept.
        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM blPrefix")))
        frm.Dispose()
    End Sub

    ''' <summary>Applies a prefix table of cmbPrefixDesc to a day of January 2024, which starts on a Monday.</summary>
    Private Sub ApplyOnDay(ByVal frm As frm_Main, ByVal intDay As Integer, ByVal strPrefixTable As String, ByVal blnContinuous As Boolean)
        ' With 1 January on a Monday, day d sits in row (d + 6) \ 7 and column (d + 6) Mod 7, with
        ' row 0 the header. For example, 10 gives row 2, column 2 (Wednesday), and 20 gives row 3,
        ' column 5 (Saturday).
        frm.grdDates.Row = (intDay + 6) \ 7
        frm.grdDates.Col = (intDay + 6) Mod 7
        ' FindStringExact gives -1 when no entry matches, so the empty choice must exist in the
        ' combo for the clearing test to select it.
        frm.cmbPrefixDesc.SelectedIndex = frm.cmbPrefixDesc.FindStringExact(strPrefixTable)
        frm.chkContinuous.Checked = blnContinuous
        TestApp.CallMember(frm, "cmdApply_Click", frm.cmdApply, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub TariffAppliedOnADayColoursThatDayAndTheFollowingDaysAsContinuousSays()
        TestDb.Reset()
        AddTariff(0)
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim dayText As Func(Of Integer, String) = Function(intDay) Cell(frm.grdDates, (intDay + 6) \ 7, (intDay + 6) Mod 7)
        Dim dayColor As Func(Of Integer, Color) = Function(intDay) CellColor(frm.grdDates, (intDay + 6) \ 7, (intDay + 6) Mod 7)
        ClickNode(frm, frm.tvOperator.Nodes(0).Nodes(0))
        Assert.Equal("Tariff Calendar", frm.lbl_OperatorEditor_Bolum.Text)
        ' Setting the date redraws the calendar for January 2024, the month the day arithmetic
        ' assumes.
        frm.dtpDate.Value = #1/15/2024#

        ' Wednesday the 10th goes on to the following days; Saturday the 20th is a single day.
        ApplyOnDay(frm, 10, "Peak (day)", True)
        ApplyOnDay(frm, 20, "OffPeak", False)
        ' Only the row of the 10th comes first, with the Peak table and continuous stored as 1.
        ' The 20th, applied without continuous, follows it.
        Assert.Equal(New Object() {"2024-01-10", PeakKey, 1}, TestDb.Rows("SELECT start_date, prefix_key, continuous FROM blTariff WHERE tariff_key = '" & TariffKey & "' ORDER BY start_date").Rows(0).ItemArray)
        ' A day cell shows the table name, a line break and its description. Days before the first
        ' applied day stay empty with their weekday colour.
        Assert.Equal("", dayText(9))
        Assert.Equal(clsCellColorEnum.ccWeekday, dayColor(9))
        Assert.Equal("Peak" & vbNewLine & "day", dayText(10))
        ' The day where a table was applied gets the real-row colour; the days it carries on to
        ' keep their weekday or weekend colour.
        Assert.Equal(clsCellColorEnum.ccRealRow, dayColor(10))
        Assert.Equal("Peak" & vbNewLine & "day", dayText(11))
        Assert.Equal(clsCellColorEnum.ccWeekday, dayColor(11))
        ' The single day shows OffPeak with an empty description line. On the 21st, a Sunday, the
        ' continuous Peak table holds again.
        Assert.Equal("OffPeak" & vbNewLine, dayText(20))
        Assert.Equal(clsCellColorEnum.ccSingleDay, dayColor(20))
        Assert.Equal("Peak" & vbNewLine & "day", dayText(21))
        Assert.Equal(clsCellColorEnum.ccWeekend, dayColor(21))

        ' Another month is drawn when the date changes: the continuous table still holds on 1 February, a Thursday.
        frm.dtpDate.Value = #2/1/2024#
        ' Row 1, column 3 is 1 February, a Thursday; the January continuous row still applies
        ' across the month change.
        Assert.Equal("Peak" & vbNewLine & "day", Cell(frm.grdDates, 1, 3))

        ' Answering Yes to the confirmation removes every calendar row, and the grid is redrawn
        ' empty.
        TestApp.WithDialogs(Sub() TestApp.CallMember(frm, "cmdDeleteAll_Click", frm.cmdDeleteAll, EventArgs.Empty), TestApp.Answer(DialogResult.Yes))
        Assert.Equal(0L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM blTariff")))
        Assert.Equal("", Cell(frm.grdDates, 1, 3))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ApplyingOnTheSameDayReplacesItAndTheEmptyChoiceClearsIt()
        TestDb.Reset()
        AddTariff(0)
        Dim frm As frm_Main = TestApp.StartMainForm()
        ClickNode(frm, frm.tvOperator.Nodes(0).Nodes(0))
        frm.dtpDate.Value = #1/15/2024#
        ApplyOnDay(frm, 10, "Peak (day)", True)
        ' A second apply on the same day replaces the row instead of adding one, so the continuous
        ' flag goes back to 0.
        ApplyOnDay(frm, 10, "OffPeak", False)
        Dim dtTariff As DataTable = TestDb.Rows("SELECT prefix_key, continuous FROM blTariff")
        Assert.Equal(1, dtTariff.Rows.Count)
        Assert.Equal(New Object() {OffPeakKey, 0}, dtTariff.Rows(0).ItemArray)
        ' The 11th no longer follows the 10th.
        Assert.Equal("", Cell(frm.grdDates, 2, 3))

        ' The empty choice deletes the day's row, and the 10th (row 2, column 2) returns to its
        ' weekday colour.
        ApplyOnDay(frm, 10, "", True)
        Assert.Equal(0L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM blTariff")))
        Assert.Equal(clsCellColorEnum.ccWeekday, CellColor(frm.grdDates, 2, 2))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DeletingAFixedItemIsRefused()
        TestDb.Reset()
        AddTariff(1)
        Dim frm As frm_Main = TestApp.StartMainForm()
        ClickNode(frm, frm.tvOperator.Nodes(0).Nodes(0))
        ' A fixed tariff disables Edit and Delete in the tree menu, while creating a new operator
        ' stays possible.
        Assert.False(frm.mni_Delete.Enabled)
        Assert.False(frm.mni_Edit.Enabled)
        Assert.True(frm.mni_New_NewOperator.Enabled)

        ' Even when the handler is called directly, no dialog opens and nothing is deleted.
        Assert.Empty(ClickMenu(frm, "mni_Delete", TestApp.Answer(DialogResult.Yes)))
        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM blTariffDescription")))
        Assert.Equal("Business", frm.tvOperator.Nodes(0).Nodes(0).Text)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DeletingAnOperatorTakesItsTariffsPrefixTablesPricesAndCalendar()
        TestDb.Reset()
        AddTariff(0)
        TestDb.Execute("INSERT INTO blOperator (operator_key, name) VALUES ('0a1b2c3d-0000-4000-8000-000000000009', 'Other')")
        TestDb.Execute("INSERT INTO blPrefix (prefix_key, prefix) VALUES (?, '0212')", PeakKey)
        TestDb.Execute("INSERT INTO blTariff (tariff_key, start_date, prefix_key) VALUES (?, '2024-01-10', ?)", TariffKey, PeakKey)
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' Nodes(1) is Telco, because the later-inserted Other is listed first in the tree.
        ClickNode(frm, frm.tvOperator.Nodes(1))
        Assert.Equal("Telco", frm.tvOperator.SelectedNode.Text)

        ' A single confirmation is shown, and deleting the operator also empties its tariffs,
        ' prefix tables, prices and calendar rows in all four tables.
        Assert.Single(ClickMenu(frm, "mni_Delete", TestApp.Answer(DialogResult.Yes)))
        For Each strTable As String In New String() {"blPrefix", "blPrefixDescription", "blTariff", "blTariffDescription"}
            Assert.Equal(0L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM " & strTable)))
        Next
        Assert.Equal("Other", TestDb.Scalar("SELECT name FROM blOperator"))
        Assert.Equal(1, frm.tvOperator.Nodes.Count)
        ' After the delete, selection moves to the remaining operator.
        Assert.Equal("Other", frm.tvOperator.SelectedNode.Text)
        frm.Dispose()
    End Sub

End Class
