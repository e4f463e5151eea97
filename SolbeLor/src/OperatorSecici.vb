' Compares, for a chosen month and year, what the calls in sec_log1 actually cost per call
' direction with what they would have cost under a tariff picked for that direction. Four
' clsDirections objects, built on Load, each bind one direction's tariff combo and its current,
' calculated and difference labels, and the label text is the only place those amounts are kept.
' InitOperatorSecici must run after Load to fill the tariff lists. Changing month or year runs
' CalculateCurrentCost, which stores each direction's summed cost and call count. btn_Hesapla then
' rereads and reprices the calls of each direction that has a tariff picked, and the export button
' writes the resulting table to a tab-separated file.
Imports Microsoft.Data.Odbc

Public Class OperatorSecici

    ''' <summary>
    ''' Set by a second click on btn_Hesapla while a run is in progress; the row loop checks it
    ''' after each call, clears it and abandons the run.
    ''' </summary>
    Private blnQuit As Boolean = False
    ''' <summary>
    ''' Holds four clsDirections in 1-based order: local, long distance, international, GSM. The
    ''' loops use that position as the direction number (minus one for GetDirectionSQL), and the
    ''' export uses it to pick each row's label.
    ''' </summary>
    Private colDirections As New Collection

    Public Sub New()
        InitializeComponent()
        ' Load is attached here, so colDirections stays empty until the form first loads;
        ' InitOperatorSecici and the cost methods walk an empty collection before that.
        AddHandler Me.Load, AddressOf OperatorSecici_Load
    End Sub

    ''' <summary>
    ''' Runs before the main window's start-up, so it reads no database: the months carry "01" to
    ''' "12" (SetLanguage gives them their names), the years this one and the nine before, and the
    ''' four call types are bound to their rows. InitOperatorSecici fills their tariff lists.
    ''' </summary>
    Private Sub OperatorSecici_Load(ByVal sender As Object, ByVal e As EventArgs)
        Dim i As Integer

        cmb_Ay.Items.Clear()
        For i = 1 To 12
            cmb_Ay.Items.Add(New clsItemData(MonthName(i), Format(i, "00")))
        Next
        cmb_Yil.Items.Clear()
        For i = Year(Now) To Year(Now) - 9 Step -1
            cmb_Yil.Items.Add(New clsItemData(CStr(i), CStr(i)))
        Next

        ' Clearing first keeps a repeated Load from adding a second set of four directions.
        colDirections.Clear()
        colDirections.Add(New clsDirections(1, cmb_Sehirici, lbl_SehiriciMevcut, lbl_SehiriciHesaplanan, lbl_SehiriciFark))
        colDirections.Add(New clsDirections(2, cmb_Sehirlerarasi, lbl_SehirlerarasiMevcut, lbl_SehirlerarasiHesaplanan, lbl_SehirlerarasiFark))
        colDirections.Add(New clsDirections(3, cmb_Milletlerarasi, lbl_MilletlerarasiMevcut, lbl_MilletlerarasiHesaplanan, lbl_MilletlerarasiFark))
        colDirections.Add(New clsDirections(4, cmb_GSM, lbl_GSMMevcut, lbl_GSMHesaplanan, lbl_GSMFark))
    End Sub

    ''' <summary>
    ''' Closes the shared ODBC connections when the form goes away; in this file oc1 carries the
    ''' call-log queries and oc2 the tariff query.
    ''' </summary>
    Private Sub OperatorSecici_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        DisconnectDB(oc1)
        DisconnectDB(oc2)
        DisconnectDB(oc6)
    End Sub

    Private Sub cmb_Ay_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Ay.SelectedIndexChanged
        ' Each change of month or year refreshes the current costs and call counts and zeroes the
        ' calculated figures, so they never show values from another month.
        CalculateCurrentCost()
    End Sub

    Private Sub cmb_Yil_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Yil.SelectedIndexChanged
        CalculateCurrentCost()
    End Sub

    ''' <summary>
    ''' Doubles as start and cancel: the first click runs the recalculation, and a click during the
    ''' run only raises blnQuit. For each direction whose combo holds a real tariff key, it rereads
    ''' that month's calls of that direction, prices each one with CalculateCost and updates the
    ''' calculated and difference labels as it goes.
    ''' </summary>
    Private Sub btn_Hesapla_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Hesapla.Click
        Dim strSQL As String
        Dim blnInternalTransfer As Boolean
        Dim sngHesaplanan, sngGenelToplamMevcut, sngGenelToplamHesaplanan, sngToplamHesaplanan As Single
        Dim i, k As Integer
        Dim odc As OdbcCommand
        Dim odr As OdbcDataReader
        Dim strDate, strTime, strDuration, strOperatorKey, strPhonenumber, strInternalTransfer As String
        Dim StartDate, EndDate, strSQLDirection As String
        Dim q As Integer

        'If operator billing process is currently running than stop it
        If blnOperatorBillingProcess Then
            ' The running loop sees this only because it calls DoEvents after each row, which is
            ' what lets this click be processed during a run.
            blnQuit = True
            Exit Sub
        End If

        btn_Hesapla.Text = myDictionary("Cancel")
        blnOperatorBillingProcess = True

        ' Locking month and year stops CalculateCurrentCost from replacing Mevcut and Adet, which
        ' the loop below reads as the baseline and as the progress-bar range.
        cmb_Ay.Enabled = False
        cmb_Yil.Enabled = False

        For i = 1 To colDirections.Count
            CType(colDirections.Item(i), clsDirections).OperatorEnabled = False
            CType(colDirections.Item(i), clsDirections).Hesaplanan = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)
            CType(colDirections.Item(i), clsDirections).Fark = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)
        Next

        lbl_HesaplananToplam.Text = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)
        lbl_FarkToplam.Text = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)

        btn_ExceleAktar.Enabled = False

        ' (A Or B) = False holds only when both a year and a month are selected; otherwise no
        ' query runs and the controls are unlocked again at once.
        If (cmb_Yil.SelectedItem Is Nothing Or cmb_Ay.SelectedItem Is Nothing) = False Then

            StartDate = CType(cmb_Yil.SelectedItem, clsItemData).ItemData & "-" & CType(cmb_Ay.SelectedItem, clsItemData).ItemData & "-01"
            ' The bounds are compared as text, so day 31 suits every month: for month 02, any call
            ' whose date text starts with the year and "-02-" lies between "-02-01" and "-02-31",
            ' whether the month has 28 or 31 days.
            EndDate = CType(cmb_Yil.SelectedItem, clsItemData).ItemData & "-" & CType(cmb_Ay.SelectedItem, clsItemData).ItemData & "-31"

            For i = 1 To colDirections.Count
                strOperatorKey = CType(colDirections.Item(i), clsDirections).OperatorKey()
                ' Empty means no selection and "0" is the dashed placeholder that
                ' InitOperatorSecici puts first, so directions left on the placeholder are skipped
                ' and add nothing to the totals.
                If (strOperatorKey <> "") And (strOperatorKey <> "0") Then
                    'set the direction sql-statement
                    Select Case i
                        Case 1 'Local
                            ' The first four characters of GetDirectionSQL's text are cut off so
                            ' that its condition can be wrapped in parentheses after AND.
                            strSQLDirection = " AND (" & GetDirectionSQL(0).Substring(4) & ")"
                        Case 2 'Long Distance
                            strSQLDirection = " AND (" & GetDirectionSQL(1).Substring(4) & ")"
                        Case 3 'International
                            strSQLDirection = " AND (" & GetDirectionSQL(2).Substring(4) & ")"
                        Case 4 'GSM
                            strSQLDirection = " AND (" & GetDirectionSQL(3).Substring(4) & ")"
                        Case Else
                            strSQLDirection = ""
                    End Select

                    'create sql-statement
                    Select Case cfgDatabaseType
                        Case DatabaseType.SQLite
                            ' Both dialects reduce calldatetime to its yyyy-MM-dd text (SQL Server
                            ' through style 120 cut to ten characters), which is what makes the
                            ' textual BETWEEN work.
                            strSQL = "SELECT calldatetime, callduration, phonenumber, internaltransfer FROM " & _
                                    "sec_log1 WHERE (SUBSTR(calldatetime, 1, 10) BETWEEN ? AND ?)" & _
                                    strSQLDirection
                        Case DatabaseType.SQLServer
                            strSQL = "SELECT calldatetime, callduration, phonenumber, internaltransfer FROM sec_log1 " & _
                                    "WHERE (CONVERT(VARCHAR(10), calldatetime, 120) BETWEEN ? AND ?)" & _
                                    strSQLDirection
                    End Select

                    odc = New OdbcCommand(strSQL, oc1)
                    ' ODBC binds the two ? markers by position, so StartDate must be added before
                    ' EndDate; the names given are not used for matching.
                    odc.Parameters.Add(New OdbcParameter("@StartDate", StartDate))
                    odc.Parameters.Add(New OdbcParameter("@EndDate", EndDate))
                    odr = odc.ExecuteReader
                    k = 0
                    ' Reset per direction, so each direction's calculated label shows only its own
                    ' calls; sngToplamHesaplanan carries the running sum across directions.
                    sngGenelToplamHesaplanan = 0
                    epr_Ucretlendirme.Value = 0
                    epr_Ucretlendirme.Minimum = 0
                    ' Adet is the call count that CalculateCurrentCost found for this month and
                    ' direction, so the bar fills as the same rows are read again.
                    epr_Ucretlendirme.Maximum = CType(colDirections.Item(i), clsDirections).Adet

                    Do While odr.Read = True
                        ' The timestamp is formatted and split: the first ten characters give the
                        ' date, and everything after the space at index 10 gives the HH:mm:ss
                        ' time.
                        strDate = Format(odr.Item("calldatetime"), "yyyy-MM-dd HH:mm:ss").Substring(0, 10)
                        strTime = Format(odr.Item("calldatetime"), "yyyy-MM-dd HH:mm:ss").Substring(11)
                        strDuration = Trim(CStr(odr.Item("callduration")))
                        strPhonenumber = Trim(CStr(odr.Item("phonenumber")))
                        ' Stars are stripped first, so a field holding only "*" still counts as no
                        ' transfer; any other text marks the call as internally transferred for
                        ' CalculateCost.
                        strInternalTransfer = Trim(CStr(odr.Item("internaltransfer"))).Replace("*", "")

                        If strInternalTransfer = "" Then
                            blnInternalTransfer = False
                        Else
                            blnInternalTransfer = True
                        End If

                        sngHesaplanan = CalculateCost(strDate, strTime, strDuration, 0, strPhonenumber, strOperatorKey, blnInternalTransfer, 0)
                        k = k + 1
                        epr_Ucretlendirme.Value += 1
                        sngGenelToplamHesaplanan += sngHesaplanan
                        ' The labels are rewritten after every row so that the running figures
                        ' show during a long run.
                        CType(colDirections.Item(i), clsDirections).Hesaplanan = FormatNumber(sngGenelToplamHesaplanan, 2, TriState.True, TriState.False, TriState.True)
                        ' The current cost is rounded to whole units and read back before
                        ' subtracting: with Mevcut 150.40 and 120.25 calculated so far, Fark shows
                        ' 150 - 120.25 = 29.75.
                        CType(colDirections.Item(i), clsDirections).Fark = FormatNumber(CDbl(FormatNumber(CType(colDirections.Item(i), clsDirections).Mevcut, 0, TriState.True, TriState.False, TriState.False)) - sngGenelToplamHesaplanan, 2, TriState.True, TriState.False, TriState.True)

                        ' On cancel the reader is closed here, every direction's calculated and
                        ' difference figures and both totals are zeroed, and Exit For leaves the
                        ' direction loop, skipping the remaining directions and the close below.
                        If blnQuit Then
                            blnQuit = False
                            odr.Close()

                            For q = 1 To colDirections.Count
                                CType(colDirections.Item(q), clsDirections).Hesaplanan = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)
                                CType(colDirections.Item(q), clsDirections).Fark = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)
                            Next


                            lbl_HesaplananToplam.Text = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)
                            lbl_FarkToplam.Text = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)
                            epr_Ucretlendirme.Value = 0

                            Exit For
                        Else
                            ' Keeps the window responsive and lets a second click on btn_Hesapla
                            ' reach the code above.
                            System.Windows.Forms.Application.DoEvents()
                        End If
                    Loop

                    odr.Close()

                    ' Only recalculated directions add their current cost, so the total difference
                    ' compares the same set of directions on both sides; the cost is rounded to
                    ' whole units as in the per-row difference.
                    sngGenelToplamMevcut = sngGenelToplamMevcut + CDbl(FormatNumber(CType(colDirections.Item(i), clsDirections).Mevcut, 0, TriState.True, TriState.False, TriState.False))
                    sngToplamHesaplanan = sngToplamHesaplanan + sngGenelToplamHesaplanan
                    lbl_HesaplananToplam.Text = FormatNumber(sngToplamHesaplanan, 2, TriState.True, TriState.False, TriState.True)
                    lbl_FarkToplam.Text = FormatNumber(sngGenelToplamMevcut - sngToplamHesaplanan, 2, TriState.True, TriState.False, TriState.True)

                End If
            Next
        End If

        ' Reached after both a finished and a cancelled run: clears the running flag, restores the
        ' button caption and unlocks every control.
        blnOperatorBillingProcess = False
        btn_Hesapla.Text = myDictionary("Calculate")
        btn_ExceleAktar.Enabled = True
        cmb_Ay.Enabled = True
        cmb_Yil.Enabled = True
        For i = 1 To colDirections.Count
            CType(colDirections.Item(i), clsDirections).OperatorEnabled = True
        Next
        odr = Nothing
    End Sub

    ''' <summary>
    ''' Writes the month, a header row, one row per direction and a total row as tab-separated text
    ''' offered with a .xls filter. Text cells are wrapped as ="..." so they stay literal, and
    ''' amounts are written as = followed by the label text.
    ''' </summary>
    Private Sub btn_ExceleAktar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_ExceleAktar.Click
        Dim strExcelLine, ExcelON, ExcelOFF As String
        Dim aryBytes() As Byte
        Dim strExcelStream As System.IO.Stream
        Dim i As Integer

        strExcelLine = ""
        ExcelON = "="""
        ExcelOFF = """"

        'First print the name of the current selected CDR-file and current month and year
        strExcelLine = strExcelLine & ExcelON & myDictionary("Date") & ExcelOFF & Chr(9) & ExcelON & _
                        CType(cmb_Ay.SelectedItem, clsItemData).Name & " " & CType(cmb_Yil.SelectedItem, clsItemData).Name & ExcelOFF & vbCrLf & vbCrLf

        'Than set the Description-line
        strExcelLine = strExcelLine & ExcelON & lbl_Yon.Text & ExcelOFF & Chr(9) & _
                        ExcelON & myDictionary("Operator") & ExcelOFF & Chr(9) & _
                        ExcelON & lbl_MevcutUcret.Text & ExcelOFF & Chr(9) & _
                        ExcelON & lbl_HesaplananUcret.Text & ExcelOFF & Chr(9) & _
                        ExcelON & lbl_UcretFarki.Text & ExcelOFF & vbCrLf

        'Finally print the Description for every operator and the total row
        For i = 1 To colDirections.Count
            Select Case i
                Case 1
                    strExcelLine = strExcelLine & ExcelON & myDictionary("Local") & ExcelOFF & Chr(9)
                Case 2
                    strExcelLine = strExcelLine & ExcelON & myDictionary("Long Distance") & ExcelOFF & Chr(9)
                Case 3
                    strExcelLine = strExcelLine & ExcelON & myDictionary("International") & ExcelOFF & Chr(9)
                Case 4
                    strExcelLine = strExcelLine & ExcelON & "GSM" & ExcelOFF & Chr(9)
            End Select

            ' OperatorIsmi is the tariff combo's displayed text, so a direction left on the
            ' placeholder shows the dashed line.
            strExcelLine = strExcelLine & ExcelON & CType(colDirections.Item(i), clsDirections).OperatorIsmi() & ExcelOFF & Chr(9)
            strExcelLine = strExcelLine & "=" & CType(colDirections.Item(i), clsDirections).Mevcut & Chr(9)
            strExcelLine = strExcelLine & "=" & CType(colDirections.Item(i), clsDirections).Hesaplanan & Chr(9)
            strExcelLine = strExcelLine & "=" & CType(colDirections.Item(i), clsDirections).Fark & vbCrLf
        Next

        'Print the Total row
        strExcelLine = strExcelLine & ExcelON & myDictionary("Total") & ExcelOFF & Chr(9)
        strExcelLine = strExcelLine & ExcelON & ExcelOFF & Chr(9)
        strExcelLine = strExcelLine & "=" & lbl_MevcutToplam.Text & Chr(9)
        strExcelLine = strExcelLine & "=" & lbl_HesaplananToplam.Text & Chr(9)
        strExcelLine = strExcelLine & "=" & lbl_FarkToplam.Text & vbCrLf

        ' Each character becomes one byte holding its Asc code, so the file is single-byte ANSI
        ' text; only the first Length bytes are written.
        ReDim aryBytes(strExcelLine.Length)

        For i = 0 To strExcelLine.Length - 1
            aryBytes(i) = Byte.Parse(Asc(strExcelLine.Chars(i)))
        Next

        'let the user choose a name for the Excel File
        sfd_ExcelFile.FileName = "Operator_" & Format(Now(), "yyyyMMddHHmmss")

        If sfd_ExcelFile.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        If sfd_ExcelFile.FileName <> "" Then
            strExcelFileName = sfd_ExcelFile.FileName
        Else
            Exit Sub
        End If

        ' File.Create replaces an existing file of that name; on failure the error goes to
        ' ErrorHandler and a message, and Finally closes the stream whenever it was opened.
        Try
            strExcelStream = System.IO.File.Create(strExcelFileName)
            strExcelStream.Write(aryBytes, 0, strExcelLine.Length)
        Catch ex As Exception
            ErrorHandler(ex, "OperatorSecici->btn_ExceleAktar_Click")
            MessageBox.Show(myDictionary("An Error Occured While Creating A Excel File") & vbCrLf & vbCrLf & _
                            myDictionary("Error Message:") & vbCrLf & ex.Message, _
                            myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Finally
            If Not strExcelStream Is Nothing Then
                strExcelStream.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds each direction's tariff list from blTariffDescription, running the same query once
    ''' per direction so all four combos hold identical lists. The dashed entry with key "0" goes
    ''' first and is selected at the end, so after a refresh no direction is recalculated until a
    ''' tariff is picked.
    ''' </summary>
    Public Sub InitOperatorSecici()
        Dim q As Integer
        Dim odc As OdbcCommand
        Dim odr As OdbcDataReader
        Dim strSQL As String

        For q = 1 To colDirections.Count
            With CType(colDirections.Item(q), clsDirections)
                .Clear()
                .AddItem("0", "-------------------------------------------------------")

                strSQL = "SELECT blTariffDescription.tariff_key, blOperator.name AS operatorName, blTariffDescription.name AS tariffName, " & _
                         "blTariffDescription.description AS tariffDesc " & _
                         "FROM blTariffDescription " & _
                         "LEFT JOIN blOperator ON blTariffDescription.operator_key = blOperator.operator_key " & _
                         "ORDER BY blOperator.name, blTariffDescription.name, blTariffDescription.description"
                odc = New OdbcCommand(strSQL, oc2)
                odr = odc.ExecuteReader

                Do While odr.Read = True
                    ' A null key is stored as the text "NULL". The shown text is operator -
                    ' tariff, with the description in parentheses only when it is not empty:
                    ' operator A, tariff B and description C give "A - B (C)".
                    .AddItem(IIf(IsDBNull(odr.Item("tariff_key")), "NULL", odr.Item("tariff_key").ToString), _
                             CType(odr.Item("operatorName") & " - " & odr.Item("tariffName") & _
                             IIf(odr.Item("tariffDesc") = "", "", " (" & odr.Item("tariffDesc") & ")"), String))
                Loop

                odr.Close()
                .SelectFirstItem()
            End With
        Next q
        odr = Nothing
    End Sub

    ''' <summary>
    ''' Applies myDictionary captions to the buttons, group boxes, labels and save dialog, and
    ''' renames the month entries.
    ''' </summary>
    Public Sub SetLanguage()
        Dim i As Integer

        btn_Hesapla.Text = myDictionary("Calculate")
        btn_ExceleAktar.Text = myDictionary("Export To Excel")
        grb_AyVeYilSecimi.Text = myDictionary("Month and Year Selection")
        grb_AramaYonlerineGoreAlternatifOperatorUcretleri.Text = myDictionary("Alternative Operator Costs By Call Directions")
        lbl_Yon.Text = myDictionary("Direction")
        lbl_OperatorSec.Text = myDictionary("Select Operator")
        lbl_MevcutUcret.Text = myDictionary("Current Cost")
        lbl_HesaplananUcret.Text = myDictionary("Calculated Cost")
        lbl_UcretFarki.Text = myDictionary("Cost Difference")
        lbl_Sehirici.Text = myDictionary("Local") & " :"
        lbl_Sehirlerarasi.Text = myDictionary("Long Distance") & " :"
        lbl_Milletlerarasi.Text = myDictionary("International") & " :"
        lbl_Toplam.Text = myDictionary("Total") & " :"

        sfd_ExcelFile.Filter = myDictionary("Microsoft Excel Files") & " (*.xls)|*.xls"
        sfd_ExcelFile.Title = myDictionary("Enter Excel File Name")

        'Month names
        For i = 0 To cmb_Ay.Items.Count - 1
            ' Each month entry is replaced but keeps its ItemData, so the two-digit codes used in
            ' the queries do not change; strMonths is read from index 0 for the first month.
            cmb_Ay.Items.Item(i) = New clsItemData(strMonths(i), CType(cmb_Ay.Items.Item(i), clsItemData).ItemData)
        Next
    End Sub

    ''' <summary>
    ''' For every direction, whichever tariff is picked, counts that month's calls and sums their
    ''' recorded cost, putting the sum in Mevcut and the count in Adet. btn_Hesapla later uses these
    ''' as the baseline for differences and as the progress range. Calculated and difference figures
    ''' are zeroed because they no longer match the month.
    ''' </summary>
    Public Sub CalculateCurrentCost()
        Dim strSQL As String
        Dim StartDate, EndDate, strSQLDirection As String
        Dim k As Integer
        Dim sngGenelToplam As Single = 0
        Dim odc As OdbcCommand
        Dim odr As OdbcDataReader

        If (cmb_Yil.SelectedItem Is Nothing Or cmb_Ay.SelectedItem Is Nothing) = False Then

            StartDate = CType(cmb_Yil.SelectedItem, clsItemData).ItemData & "-" & CType(cmb_Ay.SelectedItem, clsItemData).ItemData & "-01"
            EndDate = CType(cmb_Yil.SelectedItem, clsItemData).ItemData & "-" & CType(cmb_Ay.SelectedItem, clsItemData).ItemData & "-31"

            For k = 1 To colDirections.Count
                CType(colDirections.Item(k), clsDirections).Hesaplanan = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)
                CType(colDirections.Item(k), clsDirections).Fark = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)

                Select Case k
                    Case 1 'Local
                        strSQLDirection = " AND (" & GetDirectionSQL(0).Substring(4) & ")"
                    Case 2 'Long Distance
                        strSQLDirection = " AND (" & GetDirectionSQL(1).Substring(4) & ")"
                    Case 3 'International
                        strSQLDirection = " AND (" & GetDirectionSQL(2).Substring(4) & ")"
                    Case 4 'GSM
                        strSQLDirection = " AND (" & GetDirectionSQL(3).Substring(4) & ")"
                    Case Else
                        strSQLDirection = ""
                End Select

                'create sql-statement
                Select Case cfgDatabaseType
                    Case DatabaseType.SQLite
                        strSQL = "SELECT COUNT(*) AS cntNumber, SUM(cost) AS sumCost FROM " & _
                                "sec_log1 WHERE (SUBSTR(calldatetime, 1, 10) BETWEEN ? AND ?)" & _
                                strSQLDirection
                    Case DatabaseType.SQLServer
                        strSQL = "SELECT COUNT(*) AS cntNumber, SUM(cost) AS sumCost FROM sec_log1 " & _
                                "WHERE (CONVERT(VARCHAR(10), calldatetime, 120) BETWEEN ? AND ?)" & _
                                strSQLDirection
                End Select

                odc = New OdbcCommand(strSQL, oc1)
                odc.Parameters.Add(New OdbcParameter("@StartDate", StartDate))
                odc.Parameters.Add(New OdbcParameter("@EndDate", EndDate))
                odr = odc.ExecuteReader

                If odr.Read Then
                    ' Concatenating with Nothing turns the DBNull that SUM returns for no matching
                    ' rows into "", which Val reads as 0; ValInvariant reads the cost the same way,
                    ' from its text with a dot, the only decimal separator that Val reads.
                    CType(colDirections.Item(k), clsDirections).Mevcut = FormatNumber(ValInvariant(odr.Item("sumCost")), 2, TriState.True, TriState.False, TriState.True)
                    CType(colDirections.Item(k), clsDirections).Adet = CInt(Val(odr.Item("cntNumber") & Nothing))
                    ' The total adds the raw sums, not the two-decimal label text, and its label
                    ' is rewritten after each direction.
                    sngGenelToplam = sngGenelToplam + ValInvariant(odr.Item("sumCost"))
                End If

                odr.Close()

                lbl_MevcutToplam.Text = FormatNumber(sngGenelToplam, 2, TriState.True, TriState.False, TriState.True)
            Next

            ' Once new current costs are in, no calculated total applies, so both of the other
            ' totals are zeroed.
            lbl_HesaplananToplam.Text = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)
            lbl_FarkToplam.Text = FormatNumber(0, 2, TriState.True, TriState.False, TriState.True)
        End If
        odr = Nothing
    End Sub

    ''' <summary>
    ''' Binds one call direction to its tariff combo and its current, calculated and difference
    ''' labels. Mevcut, Hesaplanan and Fark read and write the label text directly, so the form's
    ''' figures are exactly what is displayed; only the call count Adet is kept in a field.
    ''' </summary>
    Public Class clsDirections

        Dim intID As Integer
        Dim intAdet As Integer
        Dim cmbOperator As ComboBox
        Dim lblMevcut, lblHesaplanan, lblFark As Label

        Sub New(ByVal id As Integer, _
                ByVal cmbOpe As ComboBox, _
                ByVal lblMev As Label, _
                ByVal lblHes As Label, _
                ByVal lblFrk As Label)

            intID = id
            cmbOperator = cmbOpe
            lblMevcut = lblMev
            lblHesaplanan = lblHes
            lblFark = lblFrk

            ' Construction empties the combo and shows 0 in all three labels, so a new instance
            ' starts blank.
            cmbOperator.Items.Clear()

            lblMevcut.Text = 0
            lblHesaplanan.Text = 0
            lblFark.Text = 0

            intAdet = 0
        End Sub

        Public Sub Clear()

            cmbOperator.Items.Clear()

        End Sub

        Public Sub AddItem(ByVal key As String, ByVal name As String)

            cmbOperator.Items.Add(New clsItemData(name, key))

        End Sub

        Public Sub SelectFirstItem()

            If cmbOperator.Items.Count > 0 Then
                cmbOperator.SelectedIndex = 0
            End If

        End Sub

        ''' <summary>
        ''' Returns the selected entry's ItemData (the tariff key), or "" when nothing is selected;
        ''' btn_Hesapla treats "" like the "0" placeholder.
        ''' </summary>
        Public Function OperatorKey() As String

            If cmbOperator.SelectedItem Is Nothing = False Then
                Return CType(cmbOperator.SelectedItem, clsItemData).ItemData
            Else
                Return ""
            End If

        End Function

        ''' <summary>
        ''' Returns the selected entry's displayed text, or "" when nothing is selected; the export
        ''' uses it as the operator column.
        ''' </summary>
        Public Function OperatorIsmi() As String

            If cmbOperator.SelectedItem Is Nothing = False Then
                Return CType(cmbOperator.SelectedItem, clsItemData).Name
            Else
                Return ""
            End If

        End Function

        Public Property ID() As Integer
            Get
                Return intID
            End Get
            Set(ByVal Value As Integer)
                intID = Value
            End Set
        End Property

        ''' <summary>
        ''' Enables or disables the combo itself, which is how a run locks the tariff choice.
        ''' </summary>
        Public Property OperatorEnabled() As Boolean
            Get
                Return cmbOperator.Enabled
            End Get
            Set(ByVal Value As Boolean)
                cmbOperator.Enabled = Value
            End Set
        End Property

        ''' <summary>
        ''' Call count set by CalculateCurrentCost and used by btn_Hesapla as the progress-bar
        ''' maximum.
        ''' </summary>
        Public Property Adet() As Integer
            Get
                Return intAdet
            End Get
            Set(ByVal Value As Integer)
                intAdet = Value
            End Set
        End Property

        ''' <summary>
        ''' Holds formatted text, so callers that compute with it convert it back, as btn_Hesapla
        ''' does by rounding to whole units.
        ''' </summary>
        Public Property Mevcut() As String
            Get
                Return lblMevcut.Text
            End Get
            Set(ByVal Value As String)
                lblMevcut.Text = Value
            End Set
        End Property

        Public Property Hesaplanan() As String
            Get
                Return lblHesaplanan.Text
            End Get
            Set(ByVal Value As String)
                lblHesaplanan.Text = Value
            End Set
        End Property

        Public Property Fark() As String
            Get
                Return lblFark.Text
            End Get
            Set(ByVal Value As String)
                lblFark.Text = Value
            End Set
        End Property

    End Class

End Class
