' Builds a three-level tree of operators, tariffs and prefixes from three datasets, lets the user
' edit the prefix rows of the selected item, and shows a month calendar of which prefix applies on
' each day. Every tree node's tag is a type letter ("O", "T" or "P") followed by a key. SetItem
' splits that tag into mItem, and mItem.strKey1 then filters the prefix grid, keys the save
' commands and drives the per-day database lookups. SavePrefixList writes the grid back by
' deleting and reinserting the key's rows over the ODBC connection oc1, then refills
' dtsPrefixList. LoadChargingTable and GetSelectedDate share one layout mapping dates to grid
' cells, so a change to one must be mirrored in the other.
Option Strict Off
Option Explicit On

Imports Microsoft.Data.Odbc
Imports ADODB

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    Private Sub CheckUpdates()
        ' Shell with Wait set to False starts the tool from the application folder and returns at
        ' once, so the form keeps running while the tool works minimized.
        Shell(strApplicationFolder & "\AutoUpdateTool.exe Prirara\ZalsalioEasy,caesy", AppWinStyle.MinimizedFocus, False)
    End Sub

    ''' <summary>
    ''' strSelectedKey is compared with operator_key, tariff_key and prefix_key in turn, all stored
    ''' in one SelectedNode variable. When the same key appears at several levels, the last match
    ''' found (prefix over tariff over operator) is the node that stays selected.
    ''' </summary>
    Private Sub LoadTreeView(Optional ByVal strSelectedKey As String = "")
        Dim Operators As DataView
        Dim Tariffs As DataView
        Dim Prefixes As DataView

        Dim RowNum As Integer
        Dim NodeNum As Integer
        Dim NewNode As TreeNode
        Dim SelectedNode As TreeNode
        Dim row As DataRowView
        Dim TotalNumOfOperators As Integer

        Dim TotalNumOfTariffs As Integer

        Dim TotalNumOfPrefixes As Integer
        Dim rowPref As DataRowView
        Dim NumOfTariffNodes As Integer

        ' The tree is rebuilt from scratch on every call; without clearing, each reload would
        ' append a second copy of every node.
        tvOperator.Nodes.Clear()

        'create operator list
        Operators = New DataView(dtsOperators.Tables(0))
        With Operators
            ' Each level is sorted by name and appended in that order, so siblings under every
            ' parent come out alphabetical too.
            .Sort = "name"
            If .Count Then
                TotalNumOfOperators = .Count - 1
                For RowNum = 0 To TotalNumOfOperators
                    row = .Item(RowNum)
                    NewNode = New TreeNode(row.Item("name") & GetDescription(row.Item("description")))
                    ' An operator with an empty key is tagged with its name instead. Tariffs
                    ' attach by "O" & operator_key, so such an operator only gets tariffs whose
                    ' operator_key text equals its name.
                    NewNode.Tag = "O" & IIf(row.Item("operator_key").ToString = "", row.Item("name"), row.Item("operator_key").ToString)
                    tvOperator.Nodes.Add(NewNode)
                    ' DBNull.ToString gives an empty string, so a null key compares as "".
                    If row.Item("operator_key").ToString = strSelectedKey Then SelectedNode = NewNode
                Next
                ' Operator, tariff and prefix keys are matched against strSelectedKey. With no
                ' key given, the first operator is selected.
                If Len(strSelectedKey) Then
                    tvOperator.SelectedNode = SelectedNode
                Else
                    ' Nodes.Item(0) exists here because this branch only runs when at least one
                    ' operator row was added.
                    tvOperator.SelectedNode = tvOperator.Nodes.Item(0)
                End If

            End If
        End With

        'add tariffs of the list
        Tariffs = New DataView(dtsTariffs.Tables(0))
        With Tariffs
            .Sort = "name"
            If .Count Then
                TotalNumOfTariffs = .Count - 1
                For RowNum = 0 To TotalNumOfTariffs
                    row = .Item(RowNum)
                    NewNode = New TreeNode(row.Item("name") & GetDescription(row.Item("description")))
                    NewNode.Tag = "T" & row.Item("tariff_key").ToString
                    ' GetNodeCount(False) counts only the top-level operator nodes, so this is a
                    ' linear search for the parent operator. A tariff whose operator is not found
                    ' is not placed in the tree.
                    For NodeNum = 0 To tvOperator.GetNodeCount(False) - 1
                        If tvOperator.Nodes(NodeNum).Tag = "O" & row.Item("operator_key").ToString Then
                            tvOperator.Nodes(NodeNum).Nodes.Add(NewNode)
                            Exit For
                        End If
                    Next
                    If row.Item("tariff_key").ToString = strSelectedKey Then SelectedNode = NewNode
                Next
                ' The selection is set again so that a tariff match replaces the operator chosen
                ' in the first pass.
                If Len(strSelectedKey) Then
                    tvOperator.SelectedNode = SelectedNode
                Else
                    tvOperator.SelectedNode = tvOperator.Nodes.Item(0)
                End If
            End If
        End With

        'add prefixes of the list
        Prefixes = New DataView(dtsPrefix.Tables(0))
        With Prefixes
            .Sort = "name"
            If .Count Then
                TotalNumOfPrefixes = .Count - 1
                For RowNum = 0 To TotalNumOfPrefixes
                    rowPref = .Item(RowNum)
                    NewNode = New TreeNode(rowPref.Item("name") & GetDescription(rowPref.Item("description")))
                    NewNode.Tag = "P" & rowPref.Item("prefix_key").ToString
                    If rowPref.Item("prefix_key").ToString = strSelectedKey Then SelectedNode = NewNode
                    ' Each prefix is looked up through every operator's direct tariff children
                    ' until a tag equals "T" & its tariff_key.
                    For NodeNum = 0 To tvOperator.GetNodeCount(False) - 1
                        For NumOfTariffNodes = 0 To tvOperator.Nodes(NodeNum).GetNodeCount(False) - 1
                            If tvOperator.Nodes(NodeNum).Nodes(NumOfTariffNodes).Tag = "T" & rowPref.Item("tariff_key").ToString Then
                                tvOperator.Nodes(NodeNum).Nodes(NumOfTariffNodes).Nodes.Add(NewNode)
                                ' GoTo leaves both nested loops at once, which an Exit For would
                                ' not do; the prefix is attached to the first matching tariff
                                ' only.
                                GoTo NextPrefix
                            End If
                        Next
                    Next
NextPrefix:
                Next
                ' With no key given, the selection made in the earlier passes is left as it is.
                If Len(strSelectedKey) Then tvOperator.SelectedNode = SelectedNode
            End If
        End With

        Operators = Nothing
        Tariffs = Nothing
        Prefixes = Nothing
    End Sub

    ''' <summary>
    ''' Copies the selected node into mItem. Example: tag "T12" gives siTariff, strKey1 "12" and
    ''' strKey2 "T12", with the name and description from the tariff row and blnIsFixed from its
    ''' operator. When a row is not found, the fields not assigned keep their values from the
    ''' previous selection.
    ''' </summary>
    Private Sub SetItem()
        Dim iRow As Integer
        Dim strKey As String
        Dim dtsOperatorsView As DataView
        Dim dtsTariffsView As DataView
        Dim dtsPrefixView As DataView

        If Not tvOperator.SelectedNode Is Nothing Then
            ' The first character of the tag is the node type and the rest is the key used for
            ' every lookup below.
            strKey = CStr(tvOperator.SelectedNode.Tag).Substring(1)

            dtsOperatorsView = New DataView(dtsOperators.Tables(0))
            dtsTariffsView = New DataView(dtsTariffs.Tables(0))
            dtsPrefixView = New DataView(dtsPrefix.Tables(0))

            With mItem
                If CStr(tvOperator.SelectedNode.Tag).Substring(0, 1) = "O" Then
                    .siItemType = SelectedItemEnum.siOperator

                    ' DataView.Find searches the Sort column, so Sort must be set before each
                    ' Find; it returns -1 when no row matches.
                    dtsOperatorsView.Sort = "operator_key"
                    iRow = dtsOperatorsView.Find(strKey)

                    If iRow >= 0 Then
                        .strName = CStr(dtsOperatorsView.Item(iRow).Item("name"))
                        .strDescription = CStr(dtsOperatorsView.Item(iRow).Item("description"))
                        .blnIsFixed = CBool(dtsOperatorsView.Item(iRow).Item("isfixed"))
                    End If

                ElseIf CStr(tvOperator.SelectedNode.Tag).Substring(0, 1) = "T" Then
                    .siItemType = SelectedItemEnum.siTariff

                    dtsTariffsView.Sort = "tariff_key"
                    iRow = dtsTariffsView.Find(strKey)

                    If iRow >= 0 Then
                        .strName = CStr(dtsTariffsView.Item(iRow).Item("name"))
                        .strDescription = CStr(dtsTariffsView.Item(iRow).Item("description"))

                        ' Tariffs carry no isfixed column of their own here, so the flag is taken
                        ' from the owning operator. iRow is reused for that lookup, which is why
                        ' the tariff fields are read first.
                        dtsOperatorsView.Sort = "operator_key"
                        iRow = dtsOperatorsView.Find(dtsTariffsView.Item(iRow).Item("operator_key"))
                        If iRow >= 0 Then
                            .blnIsFixed = CBool(dtsOperatorsView.Item(iRow).Item("isfixed"))
                        End If
                    End If
                ElseIf CStr(tvOperator.SelectedNode.Tag).Substring(0, 1) = "P" Then
                    .siItemType = SelectedItemEnum.siPrefix

                    dtsPrefixView.Sort = "prefix_key"
                    iRow = dtsPrefixView.Find(strKey)

                    If iRow >= 0 Then
                        .strName = CStr(dtsPrefixView.Item(iRow).Item("name"))
                        .strDescription = CStr(dtsPrefixView.Item(iRow).Item("description"))

                        ' A prefix reaches isfixed by two hops, first to its tariff and then to
                        ' that tariff's operator; a missing link at either step leaves blnIsFixed
                        ' unchanged.
                        dtsTariffsView.Sort = "tariff_key"
                        iRow = dtsTariffsView.Find(dtsPrefixView.Item(iRow).Item("tariff_key"))

                        If iRow >= 0 Then
                            dtsOperatorsView.Sort = "operator_key"
                            iRow = dtsOperatorsView.Find(dtsTariffsView.Item(iRow).Item("operator_key"))
                            If iRow >= 0 Then
                                .blnIsFixed = CBool(dtsOperatorsView.Item(iRow).Item("isfixed"))
                            End If
                        End If

                    End If
                Else
                    ' Any other tag letter marks no item type, but both keys are still stored
                    ' below.
                    .siItemType = SelectedItemEnum.siNothing
                End If

                .strKey1 = strKey
                .strKey2 = CStr(tvOperator.SelectedNode.Tag)
            End With
        End If

        dtsOperatorsView = Nothing
        dtsTariffsView = Nothing
        dtsPrefixView = Nothing
    End Sub

    ''' <summary>
    ''' Text that is empty or only spaces gives "", so node labels never end in empty parentheses.
    ''' Example: "VIP" gives " (VIP)".
    ''' </summary>
    Private Function GetDescription(ByVal s As String) As String
        If Len(Trim(s)) Then
            Return " (" & s & ")"
        Else
            Return ""
        End If
    End Function

    Private Sub LoadPrefixList()
        Dim PrefixListView As New DataView(dtsPrefixList.Tables(0))   'create view against the original data source table in order not to change configuration in dtsPrefix
        Dim strPrefixHeader As String
        Dim intRow As Long

        ' Redraw is off while rows are added so the grid paints once at the end.
        With grdPrefix
            'low-level initialization
            .Redraw = False
            .Clear()
            ' Rows = 1 keeps only the header row, so AddItem below appends data from row 1 on.
            .Rows = 1

            ' The header text from the dictionary sets the grid's column headings through
            ' FormatString.
            strPrefixHeader = CStr(myDictionary.Item("GridHeader1"))
            .FormatString = strPrefixHeader

            'fill the grid with the data
            PrefixListView.Sort = strPrefixSort
            ' Only the rows whose prefix_key equals the selected item's key are shown, in the
            ' order set by strPrefixSort.
            PrefixListView.RowFilter = "prefix_key='" & mItem.strKey1 & "'"

            For intRow = 0 To PrefixListView.Count - 1
                ' The six cells are prefix, description, start, end, pulse and cost.
                ' SavePrefixList reads columns 0 to 5 in this same order, so the two must change
                ' together.
                Dim s(5) As String
                s(0) = PrefixListView.Item(intRow).Item("prefix").ToString
                s(1) = PrefixListView.Item(intRow).Item("description").ToString
                s(2) = PrefixListView.Item(intRow).Item("start_time").ToString
                s(3) = PrefixListView.Item(intRow).Item("end_time").ToString
                s(4) = PrefixListView.Item(intRow).Item("pulse").ToString
                s(5) = PrefixListView.Item(intRow).Item("cost").ToString
                strPrefixHeader = Join(s, vbTab)
                .AddItem(strPrefixHeader)
                ' Data rows start at grid row 1, below the header row 0.
                .RowData(intRow + 1) = PrefixListView.Item(intRow).Item("id")
            Next
            .Redraw = True
        End With

        ' Shading is applied after filling because it depends on column 0 of the finished rows.
        ColorizePrefixGrid()
    End Sub

    ''' <summary>
    ''' Alternates the row background between light gray and white each time the column 0 text
    ''' differs from the row above, so consecutive rows with the same prefix share a band. Example:
    ''' prefixes 01, 01, 02 give gray, gray, white. clrColour starts at its default value, which is
    ''' not gray, so the first band is gray.
    ''' </summary>
    Private Sub ColorizePrefixGrid()
        Dim intCol As Long
        Dim intRow As Long
        Dim intSelectedRow As Integer, intSelectedCol As Integer
        Dim blnFlag As Boolean
        Dim strKeyLast As String, strKeyCurrent As String
        Dim clrColour As Color

        With grdPrefix
            .Redraw = False
            'save the selected cell
            intSelectedRow = .Row
            intSelectedCol = .Col

            'colorize prefix grid
            For intRow = 1 To .Rows - 1
                .Row = intRow
                .Col = 0
                strKeyCurrent = .Text
                ' VB compares an unset string equal to "", so an empty first prefix causes no
                ' toggle and that row keeps clrColour's default value.
                If strKeyCurrent <> strKeyLast Then
                    clrColour = IIf(clrColour.Equals(Color.FromArgb(240, 240, 240)), Color.FromArgb(255, 255, 255), _
                        Color.FromArgb(240, 240, 240))
                End If
                For intCol = 0 To .Cols - 1
                    .Col = intCol
                    .CellBackColor = clrColour
                Next
                strKeyLast = strKeyCurrent
            Next

            'restore the selected cell
            .Row = intSelectedRow
            .Col = intSelectedCol


            .Redraw = True
        End With
    End Sub

    ''' <summary>
    ''' Returns False when the delete or an insert fails, after telling the user; the grid keeps its
    ''' rows, so that they can be saved again.
    ''' </summary>
    Private Function SavePrefixList() As Boolean
        Dim strCommand As String
        Dim oc1Command As OdbcCommand
        Dim intRowNum As Long
        Dim strItem(5) As Object

        Dim myAdapter As OdbcDataAdapter

        ' With only the header row, or with the item's isfixed flag set, nothing is written and
        ' True is still returned, so an emptied grid never deletes stored rows.
        If grdPrefix.Rows > 1 Then
            'store data in the database
            If Not mItem.blnIsFixed Then 'allow modifications only is flag "isfixed" is false
                'first delete old prefixes and store the rest
                strCommand = "DELETE FROM blPrefix WHERE prefix_key = ?"
                ' All stored rows for the key are deleted before any grid row is inserted. If an
                ' insert fails partway, the table holds only the rows inserted so far; a later
                ' save deletes and rewrites them all again.
                oc1Command = New OdbcCommand(strCommand, oc1)
                ' ODBC binds ? placeholders by position, not by name, so parameters must be added
                ' in the order they appear in the SQL.
                oc1Command.Parameters.Add(New OdbcParameter("@prefix_key", mItem.strKey1))
                Try
                    oc1Command.ExecuteNonQuery()
                Catch ex As Exception
                    ErrorHandler(ex, "frm_Main->SavePrefixList")
                    MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, _
                        myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Return False
                End Try

                For intRowNum = 1 To grdPrefix.Rows - 1
                    grdPrefix.Row = intRowNum
                    grdPrefix.Col = 0
                    ' Rows with an empty prefix cell, such as unfilled rows from
                    ' InsertRowsToPrefixTable, are skipped and so vanish after saving.
                    If grdPrefix.Text.Length > 0 Then
                        strItem(0) = grdPrefix.Text.Replace("'", "")
                        grdPrefix.Col = 1
                        strItem(1) = grdPrefix.Text.Replace("'", "")
                        grdPrefix.Col = 2
                        strItem(2) = grdPrefix.Text.Replace("'", "")
                        grdPrefix.Col = 3
                        strItem(3) = grdPrefix.Text.Replace("'", "")
                        grdPrefix.Col = 4
                        ' Pulse and cost get a decimal point in place of a comma, so "0,5" is
                        ' stored as "0.5".
                        strItem(4) = grdPrefix.Text.Replace(",", ".")
                        grdPrefix.Col = 5
                        strItem(5) = grdPrefix.Text.Replace(",", ".")
                        strCommand = "INSERT INTO blPrefix (prefix, prefix_key, start_time, end_time, pulse, cost, description) " _
                                        & "VALUES (?, ?, ?, ?, ?, ?, ?)"

                        oc1Command = New OdbcCommand(strCommand, oc1)
                        oc1Command.Parameters.Add(New OdbcParameter("@prefix", strItem(0)))
                        oc1Command.Parameters.Add(New OdbcParameter("@prefix_key", mItem.strKey1))
                        oc1Command.Parameters.Add(New OdbcParameter("@start_time", strItem(2)))
                        oc1Command.Parameters.Add(New OdbcParameter("@end_time", strItem(3)))
                        oc1Command.Parameters.Add(New OdbcParameter("@pulse", strItem(4)))
                        oc1Command.Parameters.Add(New OdbcParameter("@cost", strItem(5)))
                        ' Description is added last because it is last in the column list,
                        ' although it is column 1 in the grid.
                        oc1Command.Parameters.Add(New OdbcParameter("@description", strItem(1)))
                        Try
                            oc1Command.ExecuteNonQuery()
                        Catch ex As Exception
                            ErrorHandler(ex, "frm_Main->SavePrefixList")
                            MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, _
                                myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Return False
                        End Try
                    End If
                Next

                ' dtsPrefixList is reloaded from the database so the data behind LoadPrefixList
                ' matches what was just written.
                dtsPrefixList.Clear()
                myAdapter = New OdbcDataAdapter(sqlPrefixList, oc1)
                myAdapter.Fill(dtsPrefixList)

                'after saving set both these flags to false - there is no difference between the grid data and the data in the database
                mblnGridEditMode = False
                mblnOperatorEditMode = True

            Else
                'disable modifications if "isfixed" flag is true
            End If
        Else
        End If

        myAdapter = Nothing
        oc1Command = Nothing
        Return True
    End Function

    ''' <summary>
    ''' Draws the month of dtpDate into grdDates with one cell per day, coloured by weekday or
    ''' weekend and by the prefix that the database reports for that day. SelectedRow and
    ''' SelectedCol choose the cell to select afterwards.
    ''' </summary>
    Private Sub LoadChargingTable(Optional ByVal SelectedRow As Integer = -1, Optional ByVal SelectedCol As Integer = -1)
        Dim dtsPrefixView As New DataView(dtsPrefix.Tables(0))
        Dim intRow As Integer
        Dim intPrefixRow As Integer
        Dim strCommand As String
        Dim myCommand As OdbcCommand
        Dim myReader As OdbcDataReader

        Dim intSelectedRow As Integer
        Dim intSelectedCol As Integer

        Dim dtmFrom As Date, dtmTo As Date
        Dim dtmLoop As Date

        ' pblnInitialized is cleared while the grid is filled and set again at the end, so a call
        ' made while this one runs does nothing.
        If pblnInitialized Then
            'don't run this routine when grand date selected become second once again
            pblnInitialized = False
            With grdDates
                'low level stuff
                .Redraw = False
                .Clear()

                .FormatString = CStr(myDictionary.Item("GridHeader2"))

                'fill table with the data

                dtmFrom = DateSerial(dtpDate.Value.Year, dtpDate.Value.Month, 1)
                ' DaysInMonth gives the last day, so the loop covers every day of the month.
                dtmTo = DateSerial(dtpDate.Value.Year, dtpDate.Value.Month, Date.DaysInMonth(dtpDate.Value.Year, dtpDate.Value.Month))
                dtmLoop = dtmFrom
                ' Weekday runs 1 for Monday to 7 for Sunday; adding 6 puts the first day in grid
                ' row 1. Example: a month starting on Wednesday gives 9, so row 9 \ 7 = 1 and
                ' column 9 Mod 7 = 2; the next Monday is 14, which is row 2, column 0.
                intRow = DatePart(DateInterval.Weekday, dtmLoop, FirstDayOfWeek.Monday) + 6

                'looks like week day row number = 11111112222222333333....7777777
                Do While dtmLoop <= dtmTo
                    .Row = intRow \ 7
                    .Col = intRow Mod 7
                    ' Columns 5 and 6 are Saturday and Sunday.
                    If .Col < 5 Then
                        .CellBackColor = CellColorEnum.ccWeekday
                    Else
                        .CellBackColor = CellColorEnum.ccWeekend
                    End If
                    ' The {call ...} form is the ODBC escape syntax for running a stored
                    ' procedure.
                    strCommand = "{call GetPrefixKey(?, ?)}"
                    ' SQLite has no stored procedures. Its form returns the same row: the latest
                    ' blTariff row of the tariff that starts on the date (isreal=1), or before it and
                    ' continuous.
                    If cfgDatabaseType = DatabaseType.SQLite Then strCommand = "SELECT prefix_key, CASE WHEN start_date = d.dt THEN 1 ELSE 0 END AS isreal, continuous " & _
                        "FROM (SELECT ? AS dt) d, blTariff WHERE tariff_key = ? AND (start_date = d.dt OR (start_date < d.dt AND continuous = 1)) ORDER BY start_date DESC"
                    myCommand = New OdbcCommand(strCommand, oc1)
                    ' The date is bound first and the key second, matching the two ? placeholders
                    ' in either form of the command.
                    myCommand.Parameters.Add(New OdbcParameter("@date", Format(dtmLoop, "yyyy-MM-dd")))
                    myCommand.Parameters.Add(New OdbcParameter("@prefix_key", mItem.strKey1))

                    myReader = myCommand.ExecuteReader()
                    ' Only the first row returned is used; in the SQLite form the descending sort
                    ' makes that the latest start date. With no row, the cell keeps its weekday or
                    ' weekend colour and no text.
                    If myReader.Read() Then
                        dtsPrefixView.Sort = "prefix_key"
                        intPrefixRow = dtsPrefixView.Find(myReader.Item("prefix_key"))

                        If intPrefixRow >= 0 Then
                            .Text = dtsPrefixView.Item(intPrefixRow).Item("name") & vbNewLine & dtsPrefixView.Item(intPrefixRow).Item("description")
                            ' A day on which the tariff row itself starts is marked as real, and
                            ' as a single day when that row is not continuous. Days covered only
                            ' by an earlier continuous row show the prefix text but keep their
                            ' weekday or weekend colour.
                            If myReader.Item("isreal") = 1 Then
                                .CellBackColor = CellColorEnum.ccRealRow
                                If myReader.Item("continuous") = 0 Then .CellBackColor = CellColorEnum.ccSingleDay
                            End If
                        Else
                            ' A prefix key that is not in dtsPrefix is marked as nonexistent.
                            .CellBackColor = CellColorEnum.ccNonExist
                        End If
                    End If
                    ' Each reader is closed before the next day's command runs on the same
                    ' connection.
                    myReader.Close()
                    intRow += 1
                    dtmLoop = DateAdd(DateInterval.Day, 1, dtmLoop)
                Loop

                .Redraw = True

                pblnInitialized = True

                If SelectedRow = -1 Or SelectedCol = -1 Then 'if no row and col specified - select the first date of the month
                    .Row = 1
                    ' This uses the same layout as the loop: row 1, with the first day's weekday
                    ' minus 1 as the column.
                    .Col = DatePart(DateInterval.Weekday, dtmFrom, FirstDayOfWeek.Monday) - 1
                Else
                    .Row = SelectedRow
                    .Col = SelectedCol
                End If
            End With
        Else
        End If
        dtsPrefixView = Nothing
        myReader = Nothing
        myCommand = Nothing
    End Sub

    ''' <summary>
    ''' Inverts the layout of LoadChargingTable: day = (Row - 1) * 7 - weekday of the 1st + 1 + (Col
    ''' + 1). Example: with the 1st on a Wednesday (weekday 3), row 1, column 2 gives 0 - 3 + 1 + 3
    ''' = 1, and row 2, column 0 gives 7 - 3 + 1 + 1 = 6. Cells before the 1st give a day below 1,
    ''' which DateSerial moves into the previous month.
    ''' </summary>
    Private Function GetSelectedDate() As Date
        Dim dtmLoop As Date
        dtmLoop = DateSerial(dtpDate.Value.Year, dtpDate.Value.Month, 1)
        GetSelectedDate = DateSerial(dtpDate.Value.Year, dtpDate.Value.Month, _
                                        CInt((grdDates.Row - 1) * 7 - DatePart(DateInterval.Weekday, dtmLoop, FirstDayOfWeek.Monday) + _
                                        1 + (grdDates.Col + 1)))
    End Function

    'check to see if a string is a time
    Private Function IsTime(ByVal t As String) As Boolean
        ' Both tests must pass. The patterns require a two-digit hour starting 0 to 2 and minutes
        ' starting 0 to 5, so "09:30" and "0930" fit the patterns but "9:30" fits neither.
        Return IsDate(t) AndAlso (t Like "[0-2]#[0-5]#" Or t Like "[0-2]#:[0-5]#")
    End Function

    Private Sub InsertRowsToPrefixTable()
        Dim intCounter As Integer
        Dim dblNumOfRows As Double

        ' Cancel or text that is not a number gives Val = 0, and negative numbers are also ignored
        ' by the check below; the count is capped at 5000 rows.
        dblNumOfRows = Math.Min(Val(InputBox(CStr(myDictionary.Item("NumberOfRows")), "", 1)), 5000)

        'exit if user pressed Cancel or didn't enter any number
        If dblNumOfRows > 0 Then
            ' Redraw is off during the batch so the grid paints once, not after every row.
            grdPrefix.Redraw = False

            For intCounter = 1 To dblNumOfRows
                InsertPrefixRow()
            Next

            grdPrefix.Redraw = True

            ' Setting mblnGridEditMode marks the grid as differing from the database.
            mblnGridEditMode = True
        End If
    End Sub

    ''' <summary>
    ''' Items(0) holds the key and is not shown; Items(1) to Items(6) fill the six grid columns, so
    ''' a caller must pass at least seven elements. With no Items, the current row is copied, or
    ''' defaults are used when the header row is current.
    ''' </summary>
    Private Sub InsertPrefixRow(Optional ByVal Items As Object = Nothing)
        Dim strItem(5) As Object

        With grdPrefix
            If IsNothing(Items) Then
                'add an empty row to the end of the grid
                If .Row > 0 Then
                    .Col = 0
                    strItem(0) = .Text
                    .Col = 1
                    strItem(1) = .Text
                    .Col = 2
                    strItem(2) = .Text
                    .Col = 3
                    strItem(3) = .Text
                    .Col = 4
                    strItem(4) = .Text
                    .Col = 5
                    strItem(5) = .Text

                    ' Pulse and cost are copied as numbers when numeric and as "0" otherwise, so
                    ' the new row never holds non-numeric text in those columns.
                    Items = New Object() {mItem.strKey1, strItem(0), strItem(1), strItem(2), strItem(3), If(IsNumeric(strItem(4)), CDbl(strItem(4)), "0"), If(IsNumeric(strItem(5)), CDbl(strItem(5)), "0")}
                Else
                    ' The default row covers the whole day, 00:00 to 23:59, with zero pulse and
                    ' cost.
                    Items = New Object() {mItem.strKey1, "", "", "00:00", "23:59", 0, 0}
                End If
            Else
                'insert specified items as a new line
            End If
            ' The row is inserted directly below the current row, not at the end of the grid.
            .AddItem(Items(1) & vbTab & Items(2) & vbTab & Items(3) & vbTab & Items(4) & vbTab & Items(5) & vbTab & Items(6), .Row + 1)

        End With
    End Sub

    ''' <summary>
    ''' There are 1440 twips per inch, so twips = pixels / DPI * 1440. Example: 100 pixels at 96 DPI
    ''' gives 1500 twips. A Graphics object is created only to read the form's DPI and is disposed
    ''' at once.
    ''' </summary>
    Private Function PixToTwipsX(ByVal intValInPix As Integer) As Integer
        Dim q As Graphics
        Dim intDPIX As Single

        q = Me.CreateGraphics
        intDPIX = q.DpiX
        q.Dispose()

        PixToTwipsX = intValInPix / intDPIX * 1440
    End Function

    ''' <summary>
    ''' This is the vertical form of PixToTwipsX, using DpiY because horizontal and vertical DPI can
    ''' differ.
    ''' </summary>
    Private Function PixToTwipsY(ByVal intValInPix As Integer) As Integer
        Dim q As Graphics
        Dim intDPIY As Single

        q = Me.CreateGraphics
        intDPIY = q.DpiY
        q.Dispose()

        PixToTwipsY = intValInPix / intDPIY * 1440
    End Function

End Class
