' Backs up and restores database tables through compressed .ceb files. The call-log button writes
' the sec_log1 rows of a chosen date range, and the other-tables button writes each checked lookup
' table, to a temporary text file in strTempFolder. PackAndSave then compresses that text, puts a
' seven-byte header in front of it and saves it where the user chooses. Restore reverses this: it
' checks the header, decompresses, tells from the leading text which of the two layouts the file
' holds, and replays the rows inside one transaction on oc1. The three button handlers share
' blnBackupProcess and blnEscapePressed, so Escape stops whichever run is active, and each handler
' ends at a label that enables the form again.
Imports System.IO

Public Class frm_YedeklemeAraci

    ''' <summary>
    ''' Set by the KeyDown handler and checked once per record by the backup and restore loops,
    ''' which reset it to False before they leave.
    ''' </summary>
    Private blnEscapePressed As Boolean = False
    ''' <summary>
    ''' True only while a backup or restore run is active. KeyDown records Escape only while this is
    ''' set, so an Escape pressed between runs cannot stop the next run at its first record.
    ''' </summary>
    Private blnBackupProcess As Boolean = False

    Public Sub New()
        Me.InitializeComponent()
        ' Double buffering, user painting and painting only in WM_PAINT reduce flicker while the
        ' status label and progress bar repaint once per record.
        Me.SetStyle(ControlStyles.DoubleBuffer, True)
        Me.SetStyle(ControlStyles.UserPaint, True)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint, True)
    End Sub

#Region "Event Procedures"

    ' ----------------------------------------------------------------------------------------------------------------------------
    Private Sub frm_YedeklemeAraci_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SetLanguage runs first so the group, button and dialog texts are set before the form is
        ' shown.
        SetLanguage()
        ' Each item carries an ItemData value from "1" to "6", which btn_DigerYedekle_Click uses
        ' to pick a table. The display text is translated, so only ItemData may be matched. Every
        ' table starts checked, and Clear keeps a repeated Load from adding the items twice.
        Me.clb_DigerTablolar.Items.Clear()
        Me.clb_DigerTablolar.Items.Add(New clsItemData(myDictionary("Department"), "1"), True)
        Me.clb_DigerTablolar.Items.Add(New clsItemData(myDictionary("User"), "2"), True)
        Me.clb_DigerTablolar.Items.Add(New clsItemData(myDictionary("Extension"), "3"), True)
        Me.clb_DigerTablolar.Items.Add(New clsItemData(myDictionary("Account Code"), "4"), True)
        Me.clb_DigerTablolar.Items.Add(New clsItemData(myDictionary("External Lines"), "5"), True)
        Me.clb_DigerTablolar.Items.Add(New clsItemData(myDictionary("Phonebook"), "6"), True)
        ' Start of the range: go back one month, then move to day one. On the 15th of March,
        ' DateAdd gives the 15th of February, and adding -15 + 1 = -14 days lands on the 1st of
        ' February.
        Me.dtp_Tarih1.Value = DateAdd(DateInterval.Day, -Now.Day + 1, DateAdd(DateInterval.Month, -1, Now))
        ' End of the range: the first day of the current month minus one day, so on the 15th of
        ' March this is the last day of February.
        Me.dtp_Tarih2.Value = DateAdd(DateInterval.Day, -1, DateAdd(DateInterval.Day, -Now.Day + 1, Now))
        Me.lbl_StatusBar.Text = myDictionary("Ready.")
    End Sub

    ' ----------------------------------------------------------------------------------------------------------------------------
    Private Sub frm_YedeklemeAraci_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Only records the key. This handler can run during a backup only because the loops call
        ' Application.DoEvents, and each loop sees the flag after it finishes its current record.
        If e.KeyCode = Keys.Escape And blnBackupProcess Then
            blnEscapePressed = True
        End If
    End Sub

    ' ----------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kapat.Click
        Me.Close()
    End Sub

    ' ----------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_GorusmeYedekle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GorusmeYedekle.Click
        ' Every exit path jumps to Abort_Backup, which enables the controls again and resets the
        ' status and flag.
        EnableFormControls(Me, False)
        Me.lbl_StatusBar.Text = myDictionary("Backup in progress...")
        ' Raised before the first query so that an Escape pressed from here on is recorded.
        blnBackupProcess = True
        Dim intErrorLine As Integer
        Dim strSQLFilterString, strSQLCommand As String
        ' Both filters compare only the date part as yyyy-MM-dd text, so BETWEEN includes every
        ' call on the first and on the last chosen day. SQLite takes the first ten characters of
        ' the stored value. SQL Server's CONVERT style 120 yields yyyy-mm-dd hh:mi:ss, which
        ' VARCHAR(10) cuts down to the date.
        Select Case cfgDatabaseType
            Case DatabaseType.SQLite
                strSQLFilterString = "FROM sec_log1 WHERE SUBSTR(calldatetime, 1, 10) BETWEEN '" & _
                    Format(dtp_Tarih1.Value, "yyyy-MM-dd") & "' AND '" & _
                    Format(dtp_Tarih2.Value, "yyyy-MM-dd") & "'"
            Case DatabaseType.SQLServer
                strSQLFilterString = "FROM sec_log1 WHERE CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) BETWEEN '" & _
                    Format(dtp_Tarih1.Value, "yyyy-MM-dd") & "' AND '" & _
                    Format(dtp_Tarih2.Value, "yyyy-MM-dd") & "'"
        End Select
        ' The same filter text serves the COUNT, the SELECT and the later DELETE, so all three
        ' address the same date range.
        strSQLCommand = "SELECT COUNT(*) " & strSQLFilterString
        Dim dbCommand As New System.Data.Odbc.OdbcCommand(strSQLCommand, oc1)
        Dim lngRecordCount As Integer
        Try
            ' The count sizes the progress bar and goes into the file header for restore's
            ' progress bar. A count of zero stops the run early.
            lngRecordCount = dbCommand.ExecuteScalar
        Catch err As Exception
            ErrorHandler(err, "frm_YedeklemeAraci->btn_GorusmeYedekle_Click")
            MessageBox.Show(myDictionary("An Error Occured While Reading A Record") & vbCrLf & vbCrLf & _
                myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo Abort_Backup
        End Try
        ' With no rows, no file is created and the form is simply enabled again.
        If lngRecordCount = 0 Then
            MessageBox.Show(myDictionary("There is no records in chosen date interval"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            GoTo Abort_Backup
        End If
        'Open a temporary file to write Call Log Records
        Dim sw_CallRecords As System.IO.StreamWriter
        ' A timestamp down to the second makes the temporary name differ from run to run.
        ' PackAndSave later reads and deletes this file by the same name.
        Dim strTempFileName As String = "zalsaliobackuptemp" & Format(Now, "yyyyMMddHHmmss")
        Try
            sw_CallRecords = System.IO.File.CreateText(strTempFolder & strTempFileName)
        Catch err As Exception
            ErrorHandler(err, "frm_YedeklemeAraci->btn_GorusmeYedekle_Click")
            MessageBox.Show(myDictionary("An Error Occured While Opening A File") & vbCrLf & vbCrLf & _
                myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo Abort_Backup
        End Try
        Dim strCommonData As String
        Dim intRecordCounter As Integer = 0
        epr_Backup.Value = 0
        epr_Backup.Minimum = 0
        ' Maximum equals the row count, so the increment of one per row below ends exactly at
        ' Maximum for that many rows.
        epr_Backup.Maximum = lngRecordCount
        strSQLCommand = "SELECT * " & strSQLFilterString
        dbCommand = New System.Data.Odbc.OdbcCommand(strSQLCommand, oc1)
        Dim dbDataReader As System.Data.Odbc.OdbcDataReader
        Try
            dbDataReader = dbCommand.ExecuteReader
        Catch err As Exception
            ErrorHandler(err, "frm_YedeklemeAraci->btn_GorusmeYedekle_Click")
            MessageBox.Show(myDictionary("An Error Occured While Reading A Record") & vbCrLf & vbCrLf & _
                myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo Abort_Backup
        End Try
        Try
            ' First line of the text: the table name, both range ends and the row count, separated
            ' by commas, which restore reads back by position 0 to 3. A month holding 250 calls
            ' gives sec_log1,<start>,<end>,250. Lines end with a bare vbCr, which is what restore
            ' splits on.
            strSQLCommand = "sec_log1," & Format(dtp_Tarih1.Value, "yyyy-MM-dd") & "," & Format(dtp_Tarih2.Value, "yyyy-MM-dd") & "," & lngRecordCount & vbCr
            sw_CallRecords.Write(strSQLCommand)
            ' The second line lists the column names in the same order as the values written for
            ' each row. Restore pastes this line in as the column list of its INSERT, so the two
            ' orders must change together.
            strSQLCommand = _
                "calldatetime" & "," & _
                "callduration" & "," & _
                "direction" & "," & _
                "internal" & "," & _
                "accountcode" & "," & _
                "trunk" & "," & _
                "phonenumber" & "," & _
                "cost" & "," & _
                "costvoip" & "," & _
                "costfct" & "," & _
                "costpbx" & "," & _
                "counter" & "," & _
                "internaltransfer" & "," & _
                "ringtime" & vbCr
            sw_CallRecords.Write(strSQLCommand)
            While dbDataReader.Read
                ' Each cost is turned into text with the current culture, then commas become dots.
                ' A value shown as 12,5 under a culture with a comma decimal is therefore stored
                ' as 12.5.
                Dim strTempCost As String = CStr(dbDataReader("cost"))
                strTempCost = strTempCost.Replace(",", ".")
                Dim strTempCostVoip As String = CStr(dbDataReader("costvoip"))
                strTempCostVoip = strTempCostVoip.Replace(",", ".")
                Dim strTempCostFct As String = CStr(dbDataReader("costfct"))
                strTempCostFct = strTempCostFct.Replace(",", ".")
                Dim strTempCostPbx As String = CStr(dbDataReader("costpbx"))
                strTempCostPbx = strTempCostPbx.Replace(",", ".")
                ' Values in a row are separated by pipes rather than commas, so commas inside the
                ' data do not shift the columns. The call time is written in the fixed yyyy-MM-dd
                ' HH:mm:ss pattern.
                strCommonData = Format(dbDataReader("calldatetime"), "yyyy-MM-dd HH:mm:ss") & "|"
                strCommonData &= dbDataReader("callduration") & "|"
                strCommonData &= dbDataReader("direction") & "|"
                strCommonData &= dbDataReader("internal") & "|"
                strCommonData &= dbDataReader("accountcode") & "|"
                strCommonData &= dbDataReader("trunk") & "|"
                strCommonData &= dbDataReader("phonenumber") & "|"
                strCommonData &= strTempCost & "|"
                strCommonData &= strTempCostVoip & "|"
                strCommonData &= strTempCostFct & "|"
                strCommonData &= strTempCostPbx & "|"
                strCommonData &= dbDataReader("counter") & "|"
                strCommonData &= dbDataReader("internaltransfer") & "|"
                ' The closing vbCr makes the text end with a separator. That is why restore's
                ' split yields a trailing empty element, which its loop stops before.
                strCommonData &= dbDataReader("ringtime") & vbCr
                sw_CallRecords.Write(strCommonData)
                intRecordCounter += 1
                epr_Backup.Value += 1
                lbl_StatusBar.Text = myDictionary("Backup in progress...") & " " & intRecordCounter & "/" & lngRecordCount
                ' Escape ends the run after the current row. PackAndSave is never reached, so no
                ' backup file is offered and nothing is deleted.
                If blnEscapePressed Then
                    blnEscapePressed = False
                    dbDataReader.Close()
                    sw_CallRecords.Close()
                    GoTo Abort_Backup
                End If
                ' DoEvents lets the status text repaint and lets the Escape key reach KeyDown. The
                ' form's controls stay disabled, so the buttons cannot start a second run.
                Application.DoEvents()
            End While
        Catch err As Exception
            ErrorHandler(err, "frm_YedeklemeAraci->btn_GorusmeYedekle_Click")
            MessageBox.Show(myDictionary("An Error Occured While Creating A Backup File") & vbCrLf & vbCrLf & _
                myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo Abort_Backup
        Finally
            ' The Finally also runs when GoTo leaves the Try block, so the reader and writer are
            ' closed on every path out of it, including the Escape exit that has already closed
            ' them.
            dbDataReader.Close()
            sw_CallRecords.Close()
        End Try
        ' PackAndSave returns False if the user cancels the save dialog or the file cannot be
        ' written. In that case no deletion is offered and no success message appears.
        If PackAndSave(strTempFileName, "CEB_Log_") Then
            ' Deleting needs two Yes answers, both with No as the default button, and it is
            ' offered only once the backup file exists.
            If MessageBox.Show(Me, myDictionary("Do you want to delete the call records in the selected date interval?"), myDictionary("Warning!"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                If MessageBox.Show(Me, lngRecordCount & " " & myDictionary("records are about to be deleted. Are you sure to continue?"), myDictionary("Warning!"), MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    ' DELETE with the same FROM ... WHERE text removes the rows of the chosen date
                    ' range.
                    strSQLCommand = "DELETE " & strSQLFilterString
                    Dim dbCommand2 As New System.Data.Odbc.OdbcCommand(strSQLCommand, oc1)
                    Try
                        dbCommand2.ExecuteNonQuery()
                    Catch err As Exception
                        ErrorHandler(err, "frm_YedeklemeAraci->btn_GorusmeYedekle_Click")
                        MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & vbCrLf & vbCrLf & _
                            myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                        GoTo Abort_Backup
                    End Try
                End If
            End If
            ' Shown after the file is saved, including when the user declined the deletion.
            MessageBox.Show(Me, myDictionary("Backup file is successfuly created"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
' Every path ends here, success included: the controls are enabled again, the status text resets
' and Escape stops being recorded.
Abort_Backup:
        EnableFormControls(Me, True)
        Me.lbl_StatusBar.Text = myDictionary("Ready.")
        blnBackupProcess = False
        dbDataReader = Nothing
        sw_CallRecords = Nothing
    End Sub

    ' ----------------------------------------------------------------------------------------------------------------------------
    Private Sub btn_DigerYedekle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_DigerYedekle.Click
        ' Declared before the If so that the Abort_Backup label, which is also reached from inside
        ' the loop, can clear them.
        Dim dbDataReader As System.Data.Odbc.OdbcDataReader
        Dim sw_TableRecords As System.IO.StreamWriter
        'Check if one of the table boxes are checked
        If Me.clb_DigerTablolar.CheckedItems.Count = 0 Then
            MessageBox.Show(myDictionary("No tables are selected"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            EnableFormControls(Me, False)
            Me.lbl_StatusBar.Text = myDictionary("Backup in progress...")
            blnBackupProcess = True
            'Construct the SQL Statement Criteria
            Dim i, intRecordCounter, intErrorLine As Integer
            Dim strTableName, strSQLString As String
            Dim strSQLCommand As String
            ' Shared by all tables. Only the first intTotalFieldCount entries are read, so names
            ' left over from a wider earlier table do no harm. The widest table here has eight
            ' columns, well within the 26 slots.
            Dim arrFieldNames(25) As String
            Dim intTotalFieldCount As Integer
            'Open a temporary file to write Table Records
            Dim strTempFileName As String = "zalsaliobackuptemp" & Format(Now, "yyyyMMddHHmmss")
            Try
                sw_TableRecords = System.IO.File.CreateText(strTempFolder & strTempFileName)
            Catch err As Exception
                ErrorHandler(err, "frm_YedeklemeAraci->btn_DigerYedekle_Click")
                MessageBox.Show(myDictionary("An Error Occured While Opening A File") & vbCrLf & vbCrLf & _
                    myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                GoTo Abort_Backup
            End Try
            'Loop thru the table box
            For i = 0 To clb_DigerTablolar.CheckedItems.Count - 1
                ' Each case sets the table and its column list. Restore accepts only these table
                ' names, through IsOtherTableName.
                Select Case CType(clb_DigerTablolar.CheckedItems(i), clsItemData).ItemData
                    Case "1" 'If Department field is checked
                        strTableName = "dep_main"
                        intTotalFieldCount = 2
                        arrFieldNames(0) = "id"
                        arrFieldNames(1) = "department"
                    Case "2" 'If User field is checked
                        strTableName = "usr_main"
                        intTotalFieldCount = 5
                        arrFieldNames(0) = "id"
                        arrFieldNames(1) = "usr_name"
                        arrFieldNames(2) = "usr_lastname"
                        arrFieldNames(3) = "usr_email"
                        arrFieldNames(4) = "usr_picture"
                    Case "3" 'If Extension field is checked
                        strTableName = "int_main"
                        intTotalFieldCount = 3
                        arrFieldNames(0) = "id"
                        arrFieldNames(1) = "internal"
                        arrFieldNames(2) = "int_typeid"
                    Case "4" 'If AccountCode field is checked
                        strTableName = "acc_main"
                        intTotalFieldCount = 2
                        arrFieldNames(0) = "id"
                        arrFieldNames(1) = "accountcode"
                    Case "5" 'If Trunk field is checked
                        strTableName = "tnk_main"
                        intTotalFieldCount = 8
                        arrFieldNames(0) = "id"
                        arrFieldNames(1) = "tnk_trunk"
                        arrFieldNames(2) = "tnk_name"
                        arrFieldNames(3) = "tnk_phonenumber"
                        arrFieldNames(4) = "tnk_minduration"
                        arrFieldNames(5) = "tnk_typeid"
                        arrFieldNames(6) = "tariff_key"
                        arrFieldNames(7) = "billing_type"
                    Case "6" 'If Phonebook field is checked
                        strTableName = "pb_item"
                        intTotalFieldCount = 7
                        arrFieldNames(0) = "id"
                        arrFieldNames(1) = "pb_groupid"
                        arrFieldNames(2) = "pb_phonenumber"
                        arrFieldNames(3) = "pb_name"
                        arrFieldNames(4) = "pb_lastname"
                        arrFieldNames(5) = "pb_company"
                        arrFieldNames(6) = "pb_type"
                End Select
                'Check the record count of selected table
                strSQLCommand = "SELECT COUNT(*) FROM " & strTableName
                Dim dbCommand As New System.Data.Odbc.OdbcCommand(strSQLCommand, oc1)
                Dim lngRecordCount As Integer
                Try
                    lngRecordCount = dbCommand.ExecuteScalar
                Catch err As Exception
                    ErrorHandler(err, "frm_YedeklemeAraci->btn_DigerYedekle_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Reading A Record") & vbCrLf & vbCrLf & _
                        myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    GoTo Abort_Backup
                End Try
                'Proceed with next checked box if no records exist under selected table
                If lngRecordCount = 0 Then
                    Continue For
                End If
                Dim strCommonData As String
                intRecordCounter = 0
                epr_Backup.Value = 0
                epr_Backup.Minimum = 0
                ' The progress bar restarts for each table and counts only that table's rows.
                epr_Backup.Maximum = lngRecordCount
                'Retrieve Records
                strSQLCommand = "SELECT * FROM " & strTableName
                dbCommand = New System.Data.Odbc.OdbcCommand(strSQLCommand, oc1)
                Try
                    dbDataReader = dbCommand.ExecuteReader
                Catch err As Exception
                    ErrorHandler(err, "frm_YedeklemeAraci->btn_DigerYedekle_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Reading A Record") & vbCrLf & vbCrLf & _
                        myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' This table's header has not been written yet, so skipping it leaves the file
                    ' consistent.
                    Continue For
                End Try
                Try
                    'Write table information and field names to temp file
                    strCommonData = strTableName & "," & lngRecordCount & vbCr
                    sw_TableRecords.Write(strCommonData)
                    ' Joins the names in use with commas, for example id,department for dep_main.
                    ' Restore checks this line with IsFieldList and uses it as the INSERT column
                    ' list.
                    For j As Integer = 0 To intTotalFieldCount - 1
                        If j = 0 Then
                            strCommonData = arrFieldNames(j)
                        Else
                            strCommonData = strCommonData & "," & arrFieldNames(j)
                        End If
                    Next
                    sw_TableRecords.Write(strCommonData & vbCr)
                    'Loop thru records to retrieve records
                    While dbDataReader.Read
                        For j As Integer = 0 To intTotalFieldCount - 1
                            If j = 0 Then
                                ' Guid values are turned into text with ToString, and every other
                                ' value goes through VB's implicit string conversion. Values are
                                ' read by column name, so the column order inside the table does
                                ' not matter.
                                If dbDataReader(arrFieldNames(j)).GetType.ToString = "System.Guid" Then
                                    strCommonData = CType(dbDataReader(arrFieldNames(j)), System.Guid).ToString
                                Else
                                    strCommonData = dbDataReader(arrFieldNames(j))
                                End If
                            Else
                                If dbDataReader(arrFieldNames(j)).GetType.ToString = "System.Guid" Then
                                    strCommonData &= "|" & CType(dbDataReader(arrFieldNames(j)), System.Guid).ToString
                                Else
                                    strCommonData &= "|" & dbDataReader(arrFieldNames(j))
                                End If
                            End If
                        Next
                        ' One record per line, with values separated by pipes in arrFieldNames
                        ' order.
                        sw_TableRecords.Write(strCommonData & vbCr)
                        intRecordCounter += 1
                        epr_Backup.Value += 1
                        lbl_StatusBar.Text = myDictionary("Backup in progress...") & " " & intRecordCounter & "/" & lngRecordCount
                        ' Escape leaves the temporary file unsaved, so no backup file is produced.
                        If blnEscapePressed Then
                            blnEscapePressed = False
                            dbDataReader.Close()
                            sw_TableRecords.Close()
                            GoTo Abort_Backup
                        End If
                        Application.DoEvents()
                    End While
                Catch err As Exception
                    ErrorHandler(err, "frm_YedeklemeAraci->btn_DigerYedekle_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Creating A Backup File") & vbCrLf & vbCrLf & _
                        myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' A table cut off in the middle would leave a broken backup, so none is saved.
                    sw_TableRecords.Close()
                    GoTo Abort_Backup
                Finally
                    ' Runs on every exit from the Try, including the Escape and error jumps.
                    dbDataReader.Close()
                End Try
                ' A tab separates sections, and none follows the last checked item. Restore splits
                ' the whole text on vbTab.
                If i < clb_DigerTablolar.CheckedItems.Count - 1 Then
                    sw_TableRecords.Write(vbTab)
                End If
            Next
            ' The writer must be closed before PackAndSave reads the file back.
            sw_TableRecords.Close()
            ' A cancelled or failed save ends quietly here, because PackAndSave has already shown
            ' any error.
            If Not PackAndSave(strTempFileName, "CEB_Tables_") Then
                GoTo Abort_Backup
            End If
            MessageBox.Show(Me, myDictionary("Backup file is successfuly created"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
Abort_Backup:
        EnableFormControls(Me, True)
        Me.lbl_StatusBar.Text = myDictionary("Ready.")
        blnBackupProcess = False
        dbDataReader = Nothing
        sw_TableRecords = Nothing
    End Sub

    ''' <summary>
    ''' Restores a .ceb file in three stages: a header check, decompression, and then one of two
    ''' layouts. The call-log layout deletes the recorded date range and inserts every row. The
    ''' tables layout inserts, replaces or skips each row by id. All of it runs inside one
    ''' transaction, which Abort_Restore rolls back if it is still open.
    ''' </summary>
    Private Sub btn_YedektenGeriYukle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_YedektenGeriYukle.Click

        ' Cancelling jumps straight to the label. The transaction flag is still False there, so
        ' nothing is rolled back.
        If ofd_BackupFile.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            GoTo Abort_Restore
        End If
        Dim strBackupFileName As String
        ' An empty name leaves strBackupFileName as Nothing, so File.Open throws and the outer
        ' Catch reports it.
        If ofd_BackupFile.FileName <> "" Then strBackupFileName = ofd_BackupFile.FileName
        EnableFormControls(Me, False)
        Me.lbl_StatusBar.Text = myDictionary("Restore in progress...")
        blnBackupProcess = True

        Dim zlibFiles As New cls_zLib
        Dim strRestoreFileContent, strRestoreSQL As String
        Dim arrRestoreResult As cls_zLib.struczLibResult
        Dim bytRestoreContent() As Byte
        Dim bytBinaryData() As Byte
        Dim intLength As Integer
        Dim dbRestoreCommand As System.Data.Odbc.OdbcCommand
        ' True while the transaction this restore began on oc1 is neither committed nor rolled back.
        Dim blnRestoreTransactionOpen As Boolean = False

        'Check file header
        Dim fs As System.IO.FileStream
        Dim bytFileHeader(6) As Byte

        Try
            fs = File.Open(strBackupFileName, FileMode.Open)
            intLength = fs.Length
            ' A file shorter than the seven header bytes plus five is rejected before anything
            ' else is read. For example, a 10-byte file fails because 10 < 12.
            If intLength < (bytFileHeader.Length + 5) Then
                fs.Close()
                MsgBox(myDictionary("Invalid File!"))
            Else
                ' Holds the compressed part after the header. intLength - 7 bytes are read into
                ' it, for example 507 bytes of a 514-byte file.
                ReDim bytBinaryData(intLength)
                fs.Read(bytFileHeader, 0, bytFileHeader.Length)
                fs.Read(bytBinaryData, 0, (intLength - bytFileHeader.Length))
                fs.Close()
                ' The first three bytes must spell CEB, as PackAndSave writes them.
                If Chr(CInt(bytFileHeader(0).ToString)) & Chr(CInt(bytFileHeader(1).ToString)) & Chr(CInt(bytFileHeader(2).ToString)) <> "CEB" Then
                    MsgBox(myDictionary("Invalid File!"))
                Else
                    ' Bytes 3 to 6 hold the uncompressed length, most significant byte first. For
                    ' 300 characters the header stores 0, 0, 1, 44, and this rebuilds (1 << 8) Or
                    ' 44 = 256 + 44 = 300. That number tells funcDecompByteArray what size to
                    ' expect.
                    intLength = (Val(bytFileHeader(3).ToString) << 24) Or _
                        (Val(bytFileHeader(4).ToString) << 16) Or _
                        (Val(bytFileHeader(5).ToString) << 8) Or _
                        Val(bytFileHeader(6).ToString)
                    arrRestoreResult = zlibFiles.funcDecompByteArray(bytBinaryData, intLength)
                    bytRestoreContent = CType(arrRestoreResult.byteResult, Byte())
                    ' Decoded with the current culture's ANSI code page, the one Asc in PackAndSave
                    ' wrote with. Characters outside ASCII come back unchanged only when the writing
                    ' and reading machines use the same code page.
                    strRestoreFileContent = System.Text.Encoding.GetEncoding(System.Globalization.CultureInfo.CurrentCulture.TextInfo.ANSICodePage).GetString(bytRestoreContent)
                    ' Blank content skips all database work. Otherwise the first eight characters
                    ' choose the layout: sec_log1 means a call-log backup, and anything else means
                    ' the tables layout. Content shorter than eight characters makes Substring
                    ' throw, and the outer Catch reports it.
                    If Trim(strRestoreFileContent) <> "" Then
                        'JUST IN CASE CORRUPT BACKUP FILE: CHECK FOR THE KEYWORD 'sec_log1'
                        If strRestoreFileContent.Substring(0, 8) = "sec_log1" Then
                            'Begin Transaction
                            strRestoreSQL = "BEGIN TRANSACTION"
                            dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                            ' If BEGIN fails, as it does in SQLite when a transaction is already
                            ' open on the connection, that transaction is committed and a new one
                            ' begun. A failure inside this fallback goes to the outer Catch.
                            Try
                                dbRestoreCommand.ExecuteNonQuery()
                            Catch err As Exception
                                strRestoreSQL = "COMMIT"
                                dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                dbRestoreCommand.ExecuteNonQuery()
                                strRestoreSQL = "BEGIN TRANSACTION"
                                dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                dbRestoreCommand.ExecuteNonQuery()
                            End Try
                            ' From here on, Abort_Restore rolls back unless a COMMIT has cleared
                            ' this flag.
                            blnRestoreTransactionOpen = True
                            'Restore Call Log Records
                            Dim arrRestoreLines() As String = strRestoreFileContent.Split(vbCr)
                            ' Splitting on vbCr gives the header, the field list, one element per
                            ' row, and a trailing empty element after the final vbCr. The header
                            ' is read by position: name, start, end, count.
                            Dim arrTableNameAndCount() As String = arrRestoreLines(0).Split(",")
                            Dim strTableName As String = arrTableNameAndCount(0)
                            Dim strStartDate As String = arrTableNameAndCount(1)
                            Dim strEndDate As String = arrTableNameAndCount(2)
                            ' CInt throws on a count that is not a number. That ends the restore
                            ' through the outer Catch and the rollback in Abort_Restore.
                            Dim intRecordCount As Integer = CInt(arrTableNameAndCount(3))
                            Dim strFields As String = arrRestoreLines(1)
                            ' The table name and field list are pasted into SQL text. So the table
                            ' must be sec_log1, and every field must be a plain identifier, before
                            ' any statement is built from them.
                            If strTableName <> "sec_log1" OrElse Not IsFieldList(strFields) Then
                                MsgBox(myDictionary("Invalid File!"))
                                GoTo Abort_Restore
                            End If
                            ' The stored yyyy-MM-dd range ends are shown as dd/MM/yyyy by cutting
                            ' the text at fixed offsets. Answering No leaves the transaction open
                            ' for Abort_Restore to roll back.
                            If MessageBox.Show(Me, strStartDate.Substring(8, 2) & "/" & strStartDate.Substring(5, 2) & "/" & strStartDate.Substring(0, 4) & "-" & _
                            strEndDate.Substring(8, 2) & "/" & strEndDate.Substring(5, 2) & "/" & strEndDate.Substring(0, 4) & " " & _
                            myDictionary("date interval will be deleted, then restored. Are you sure to continue?"), myDictionary("Warning!"), MessageBoxButtons.YesNo, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.No Then
                                GoTo Abort_Restore
                            End If
                            Select Case cfgDatabaseType
                                Case DatabaseType.SQLite
                                    ' The existing rows of the recorded range are removed first,
                                    ' using the same date-part comparison as the backup, so the
                                    ' restored rows replace those rows rather than sit beside
                                    ' them. The range ends are bound as parameters.
                                    strRestoreSQL = "DELETE FROM " & strTableName & " WHERE SUBSTR(calldatetime, 1, 10) BETWEEN ? AND ?"
                                Case DatabaseType.SQLServer
                                    strRestoreSQL = "DELETE FROM " & strTableName & " WHERE CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) BETWEEN ? AND ?"
                            End Select
                            dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                            dbRestoreCommand.Parameters.Add(New System.Data.Odbc.OdbcParameter("", strStartDate))
                            dbRestoreCommand.Parameters.Add(New System.Data.Odbc.OdbcParameter("", strEndDate))
                            Try
                                dbRestoreCommand.ExecuteNonQuery()
                            Catch err As Exception
                                ErrorHandler(err, "frm_YedeklemeAraci->btn_YedektenGeriYukle_Click")
                                MessageBox.Show(strRestoreSQL & vbCrLf & myDictionary("An Error Occured While Deleting A Record") & vbCrLf & vbCrLf & _
                                    myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                                GoTo Abort_Restore
                            End Try
                            Dim intProcessedRecords As Integer = 0
                            epr_Backup.Value = 0
                            epr_Backup.Minimum = 0
                            ' Maximum comes from the header count, which matches the number of row
                            ' lines in a file as the backup wrote it.
                            epr_Backup.Maximum = intRecordCount
                            If UBound(arrRestoreLines) >= 2 Then
                                ' Rows run from index 2 up to the element before the last. The
                                ' final element is the empty text after the closing vbCr. With 3
                                ' rows the split has 6 elements and UBound is 5, so i runs from 2
                                ' to 4.
                                For i As Integer = 2 To UBound(arrRestoreLines) - 1
                                    Dim arrRestoreFields() As String = arrRestoreLines(i).Split("|")
                                    For j As Integer = 0 To UBound(arrRestoreFields)
                                        If j = 0 Then
                                            ' Builds one ? per pipe-separated value, fourteen for
                                            ' a call-log row. The database rejects the INSERT if
                                            ' that count differs from the field list.
                                            strRestoreSQL = "?"
                                        Else
                                            strRestoreSQL = strRestoreSQL & ",?"
                                        End If
                                    Next
                                    strRestoreSQL = "INSERT INTO " & strTableName & " (" & strFields & ") VALUES (" & strRestoreSQL & ")"
                                    dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                    For Each strRestoreValue As String In arrRestoreFields
                                        ' Every value is bound as text, in file order, and the
                                        ' database converts it to the column type.
                                        dbRestoreCommand.Parameters.Add(New System.Data.Odbc.OdbcParameter("", strRestoreValue))
                                    Next
                                    Try
                                        dbRestoreCommand.ExecuteNonQuery()
                                    Catch err As Exception
                                        ErrorHandler(err, "frm_YedeklemeAraci->btn_YedektenGeriYukle_Click")
                                        MessageBox.Show(strRestoreSQL & vbCrLf & myDictionary("An Error Occured While Inserting A Record") & vbCrLf & vbCrLf & _
                                            myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                                        GoTo Abort_Restore
                                    End Try
                                    intProcessedRecords += 1
                                    epr_Backup.Value += 1
                                    lbl_StatusBar.Text = myDictionary("Restore in progress...") & " " & intProcessedRecords & "/" & intRecordCount
                                    ' Escape commits the work done so far: the range deletion and
                                    ' the rows inserted up to now. Clearing the flag keeps
                                    ' Abort_Restore from rolling that work back.
                                    If blnEscapePressed Then
                                        blnEscapePressed = False
                                        strRestoreSQL = "COMMIT"
                                        dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                        dbRestoreCommand.ExecuteNonQuery()
                                        blnRestoreTransactionOpen = False
                                        GoTo Abort_Restore
                                    End If
                                    Application.DoEvents()
                                Next
                            End If
                        Else
                            ' Holds the SQLite conflict word, REPLACE or IGNORE. The SQL Server
                            ' branch also tests it.
                            Dim strOverWrite As String = ""
                            strRestoreSQL = "BEGIN TRANSACTION"
                            dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                            Try
                                dbRestoreCommand.ExecuteNonQuery()
                            Catch err As Exception
                                strRestoreSQL = "COMMIT"
                                dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                dbRestoreCommand.ExecuteNonQuery()
                                strRestoreSQL = "BEGIN TRANSACTION"
                                dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                dbRestoreCommand.ExecuteNonQuery()
                            End Try
                            blnRestoreTransactionOpen = True
                            'Choose Delete / Overwrite Condition
                            Select Case MessageBox.Show(Me, myDictionary("Do you want to overwrite the existing data?"), myDictionary("Warning!"), MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                                ' Yes overwrites rows whose key already exists. No keeps those
                                ' rows and skips the file's copy. Cancel leads to Abort_Restore,
                                ' which rolls back the transaction before anything is written.
                                Case Windows.Forms.DialogResult.Yes
                                    strOverWrite = "REPLACE"
                                Case Windows.Forms.DialogResult.No
                                    strOverWrite = "IGNORE"
                                Case Windows.Forms.DialogResult.Cancel
                                    GoTo Abort_Restore
                            End Select

                            'Restore Other Records
                            Dim arrRestoreTables() As String = strRestoreFileContent.Split(vbTab)
                            ' Sections are split on the tabs written between tables.
                            For i As Integer = 0 To UBound(arrRestoreTables)
                                ' Blank sections, such as the one after a trailing tab, are
                                ' skipped.
                                If Trim(arrRestoreTables(i)) <> "" Then
                                    ' Each section splits like the call-log text: header, field
                                    ' list, row lines, then an empty element after the final vbCr.
                                    ' The header here holds the name and the count.
                                    Dim arrRestoreLines() As String = arrRestoreTables(i).Split(vbCr)
                                    Dim arrTableNameAndCount() As String = arrRestoreLines(0).Split(",")
                                    Dim strTableName As String = arrTableNameAndCount(0)
                                    Dim intRecordCount As Integer = CInt(arrTableNameAndCount(1))
                                    Dim strFields As String = arrRestoreLines(1)
                                    ' Only the six known table names and field lists made of
                                    ' identifiers are accepted, because both are pasted into SQL
                                    ' text.
                                    If Not IsOtherTableName(strTableName) OrElse Not IsFieldList(strFields) Then
                                        MsgBox(myDictionary("Invalid File!"))
                                        GoTo Abort_Restore
                                    End If
                                    Dim intProcessedRecords As Integer = 0
                                    epr_Backup.Value = 0
                                    epr_Backup.Minimum = 0
                                    epr_Backup.Maximum = intRecordCount
                                    If UBound(arrRestoreLines) >= 2 Then
                                        ' SQL Server refuses explicit values in an identity column
                                        ' unless IDENTITY_INSERT is on, and allows it on for only
                                        ' one table at a time per session. So it is switched on
                                        ' here and off again after this table.
                                        If cfgDatabaseType = DatabaseType.SQLServer Then
                                            strRestoreSQL = "SET IDENTITY_INSERT " & strTableName & " ON"
                                            dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                            Try
                                                dbRestoreCommand.ExecuteNonQuery()
                                            Catch err As Exception
                                                ErrorHandler(err, "frm_YedeklemeAraci->btn_YedektenGeriYukle_Click")
                                                MessageBox.Show(strRestoreSQL & vbCrLf & myDictionary("An Error Occured While Inserting A Record") & vbCrLf & vbCrLf & _
                                                    myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                GoTo Abort_Restore
                                            End Try
                                        End If
                                        ' Same bounds as the call-log loop: rows start at index 2,
                                        ' and the trailing empty element is left out.
                                        For j As Integer = 2 To UBound(arrRestoreLines) - 1
                                            Dim arrRestoreFields() As String = arrRestoreLines(j).Split("|")
                                            Dim lstRestoreValues As New List(Of String)
                                            For k As Integer = 0 To UBound(arrRestoreFields)
                                                If k = 0 Then
                                                    strRestoreSQL = "?"
                                                    lstRestoreValues.Add(arrRestoreFields(k))
                                                ElseIf strTableName = "tnk_main" And k = 6 Then
                                                    ' For tnk_main, the seventh value, tariff_key, goes
                                                    ' in as a literal NULL when it is empty, instead of
                                                    ' as an empty-string parameter. lstRestoreValues
                                                    ' then holds exactly one value per ? mark. For
                                                    ' example, 7|1|Line|123|0|2||1 gives
                                                    ' ?,?,?,?,?,?,NULL,? with seven bound values.
                                                    If arrRestoreFields(k) = "" Then
                                                        strRestoreSQL = strRestoreSQL & ",NULL"
                                                    Else
                                                        strRestoreSQL = strRestoreSQL & ",?"
                                                        lstRestoreValues.Add(arrRestoreFields(k))
                                                    End If
                                                Else
                                                    strRestoreSQL = strRestoreSQL & ",?"
                                                    lstRestoreValues.Add(arrRestoreFields(k))
                                                End If
                                            Next
                                            Select Case cfgDatabaseType
                                                Case DatabaseType.SQLite ' Insert or Replace Into Table Values (....)
                                                    ' SQLite settles key conflicts itself: INSERT OR
                                                    ' REPLACE overwrites the existing row, and INSERT OR
                                                    ' IGNORE leaves it in place.
                                                    strRestoreSQL = "INSERT OR " & strOverWrite & " INTO " & strTableName & " (" & strFields & ") VALUES (" & strRestoreSQL & ")"
                                                    dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                                    For Each strRestoreValue As String In lstRestoreValues
                                                        dbRestoreCommand.Parameters.Add(New System.Data.Odbc.OdbcParameter("", strRestoreValue))
                                                    Next
                                                    Try
                                                        dbRestoreCommand.ExecuteNonQuery()
                                                    Catch err As Exception
                                                        ErrorHandler(err, "frm_YedeklemeAraci->btn_YedektenGeriYukle_Click")
                                                        MessageBox.Show(strRestoreSQL & vbCrLf & myDictionary("An Error Occured While Inserting A Record") & vbCrLf & vbCrLf & _
                                                            myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                        GoTo Abort_Restore
                                                    End Try
                                                Case DatabaseType.SQLServer 'IF EXISTS Update REPLACE ELSE Insert
                                                    ' The SQL Server branch checks the row's id, its
                                                    ' first value, instead. A count of zero means
                                                    ' insert; otherwise the row is updated or skipped.
                                                    dbRestoreCommand = New System.Data.Odbc.OdbcCommand("SELECT COUNT(*) FROM " & strTableName & " WHERE id = ?", oc1)
                                                    dbRestoreCommand.Parameters.Add(New System.Data.Odbc.OdbcParameter("", arrRestoreFields(0)))
                                                    If dbRestoreCommand.ExecuteScalar = 0 Then 'RECORD DOESNT EXISTS, DO INSERT
                                                        strRestoreSQL = "INSERT INTO " & strTableName & " (" & strFields & ") VALUES (" & strRestoreSQL & ")"
                                                        dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                                        For Each strRestoreValue As String In lstRestoreValues
                                                            dbRestoreCommand.Parameters.Add(New System.Data.Odbc.OdbcParameter("", strRestoreValue))
                                                        Next
                                                        Try
                                                            dbRestoreCommand.ExecuteNonQuery()
                                                        Catch err As Exception
                                                            ErrorHandler(err, "frm_YedeklemeAraci->btn_YedektenGeriYukle_Click")
                                                            MessageBox.Show(strRestoreSQL & vbCrLf & myDictionary("An Error Occured While Inserting A Record") & vbCrLf & vbCrLf & _
                                                                myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                            GoTo Abort_Restore
                                                        End Try
                                                    Else
                                                        ' With IGNORE, an existing row is left as it is and
                                                        ' the loop only counts it.
                                                        If strOverWrite = "REPLACE" Then 'RECORD EXISTS, DO UPDATE
                                                            Dim arrFields As String() = strFields.Split(",")
                                                            ' The placeholder list lines up with the field list
                                                            ' item by item, so pairing them by index builds the
                                                            ' SET clause. For dep_main, the fields id,department
                                                            ' and the placeholders ?,? give department=?. The id
                                                            ' at index 0 is left for the WHERE clause.
                                                            Dim arrValues As String() = strRestoreSQL.Split(",")
                                                            Dim strUpdateCriteria
                                                            For k As Integer = 1 To UBound(arrFields)
                                                                If k = 1 Then
                                                                    strUpdateCriteria = arrFields(k) & "=" & arrValues(k)
                                                                Else
                                                                    strUpdateCriteria = strUpdateCriteria & "," & arrFields(k) & "=" & arrValues(k)
                                                                End If
                                                            Next
                                                            strRestoreSQL = "UPDATE " & strTableName & " SET " & strUpdateCriteria & " WHERE id = ?"
                                                            dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                                            For k As Integer = 1 To UBound(arrFields)
                                                                ' Parameters are added only where the pair uses ?,
                                                                ' so a NULL literal takes no value and the remaining
                                                                ' values stay in order. The id is added last, for
                                                                ' WHERE id = ?.
                                                                If arrValues(k) = "?" Then dbRestoreCommand.Parameters.Add(New System.Data.Odbc.OdbcParameter("", arrRestoreFields(k)))
                                                            Next
                                                            dbRestoreCommand.Parameters.Add(New System.Data.Odbc.OdbcParameter("", arrRestoreFields(0)))
                                                            Try
                                                                dbRestoreCommand.ExecuteNonQuery()
                                                            Catch err As Exception
                                                                ErrorHandler(err, "frm_YedeklemeAraci->btn_YedektenGeriYukle_Click")
                                                                MessageBox.Show(strRestoreSQL & vbCrLf & myDictionary("An Error Occured While Updating A Record") & vbCrLf & vbCrLf & _
                                                                    myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                                GoTo Abort_Restore
                                                            End Try
                                                        End If
                                                    End If
                                            End Select
                                            intProcessedRecords += 1
                                            epr_Backup.Value += 1
                                            lbl_StatusBar.Text = myDictionary("Restore in progress...") & " " & intProcessedRecords & "/" & intRecordCount
                                            If blnEscapePressed Then
                                                blnEscapePressed = False
                                                strRestoreSQL = "COMMIT"
                                                dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                                dbRestoreCommand.ExecuteNonQuery()
                                                blnRestoreTransactionOpen = False
                                                GoTo Abort_Restore
                                            End If
                                            Application.DoEvents()
                                        Next
                                        ' Switched off before the next table so that table can
                                        ' switch it on.
                                        If cfgDatabaseType = DatabaseType.SQLServer Then
                                            strRestoreSQL = "SET IDENTITY_INSERT " & strTableName & " OFF"
                                            dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                                            Try
                                                dbRestoreCommand.ExecuteNonQuery()
                                            Catch err As Exception
                                                ErrorHandler(err, "frm_YedeklemeAraci->btn_YedektenGeriYukle_Click")
                                                MessageBox.Show(strRestoreSQL & vbCrLf & myDictionary("An Error Occured While Inserting A Record") & vbCrLf & vbCrLf & _
                                                    myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                                                GoTo Abort_Restore
                                            End Try
                                        End If
                                    End If
                                End If
                            Next
                        End If
                        ' Reached after either layout has finished. It commits every deletion,
                        ' insert and update, and clearing the flag keeps Abort_Restore from
                        ' rolling them back.
                        strRestoreSQL = "COMMIT"
                        dbRestoreCommand = New System.Data.Odbc.OdbcCommand(strRestoreSQL, oc1)
                        dbRestoreCommand.ExecuteNonQuery()
                        blnRestoreTransactionOpen = False
                    End If
                    ' Runs after every file that passed the header check, including one whose
                    ' content was blank.
                    InitDataSets()
                    MessageBox.Show(Me, myDictionary("Backup file is successfuly restored"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch err As Exception
            ' A file that cannot be opened or read, or whose content is damaged, ends the restore
            ' here with a message; Abort_Restore below undoes what was written and enables the
            ' controls again.
            ErrorHandler(err, "frm_YedeklemeAraci->btn_YedektenGeriYukle_Click")
            MessageBox.Show(myDictionary("An Error Occured While Opening A File") & vbCrLf & vbCrLf & _
                myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
Abort_Restore:
        ' A restore that was cancelled or met an error undoes what it wrote.
        If blnRestoreTransactionOpen Then
            dbRestoreCommand = New System.Data.Odbc.OdbcCommand("ROLLBACK", oc1)
            dbRestoreCommand.ExecuteNonQuery()
        End If
        EnableFormControls(Me, True)
        Me.lbl_StatusBar.Text = myDictionary("Ready.")
        blnBackupProcess = False
        ' Releases the stream and buffers. The stream itself was already closed right after
        ' reading.
        fs = Nothing
        bytBinaryData = Nothing
        bytFileHeader = Nothing
    End Sub

#End Region

#Region "Backup & Restore Functions"

    ''' <summary>
    ''' Sets every caption and both file dialog filters from myDictionary, which is keyed by the
    ''' English text. Both dialogs offer only *.ceb files.
    ''' </summary>
    Private Sub SetLanguage()
        Me.Text = myDictionary("Backup Tool")
        grb_CallRecords.Text = myDictionary("Call Records")
        grb_OtherTables.Text = myDictionary("Other Tables")
        grb_TarihAraligi.Text = myDictionary("Date Interval")
        btn_Kapat.Text = myDictionary("Close")
        btn_GorusmeYedekle.Text = myDictionary("Backup")
        btn_DigerYedekle.Text = myDictionary("Backup")
        btn_YedektenGeriYukle.Text = myDictionary("Restore From Backup")
        sfd_BackupFile.Filter = myDictionary("Zalsalio Easy Backup File") & " (*.ceb)|*.ceb"
        sfd_BackupFile.Title = myDictionary("Enter Backup File Name")
        ofd_BackupFile.Filter = myDictionary("Zalsalio Easy Backup File") & " (*.ceb)|*.ceb"
        ofd_BackupFile.Title = myDictionary("Enter Backup File Name")
    End Sub

    ''' <summary>
    ''' Accepts exactly the six table names that the other-tables backup writes. Any other name in a
    ''' restore file makes the file invalid.
    ''' </summary>
    Private Function IsOtherTableName(ByVal strTableName As String) As Boolean
        Select Case strTableName
            Case "dep_main", "usr_main", "int_main", "acc_main", "tnk_main", "pb_item"
                Return True
        End Select
        Return False
    End Function

    Private Function IsFieldList(ByVal strFields As String) As Boolean
        ' Nothing or an empty list is rejected, so the INSERT has at least one column.
        If strFields Is Nothing OrElse strFields = "" Then Return False
        For Each strField As String In strFields.Split(","c)
            ' Each comma-separated name must start with a letter or underscore and contain only
            ' letters, digits and underscores. \z anchors the very end, so a trailing line break
            ' fails too. id,department passes; id, department fails on the space, and id,,x fails
            ' on the empty name.
            If Not System.Text.RegularExpressions.Regex.IsMatch(strField, "^[A-Za-z_][A-Za-z0-9_]*\z") Then Return False
        Next
        Return True
    End Function

    ''' <summary>
    ''' Turns the temporary text into a .ceb file. It reads the text, builds the seven-byte header,
    ''' compresses, asks for a destination, and writes the header followed by the data. The
    ''' temporary file is deleted before every Return, and the result tells the caller whether a
    ''' file was written.
    ''' </summary>
    Private Function PackAndSave(ByVal strTempFileName As String, ByVal strFileName As String) As Boolean
        'Build file header
        Dim strFullFileName, strContent As String
        Dim fs As FileStream
        Dim bytFileHeader(6) As Byte
        Dim bytBackupData() As Byte
        Dim bytContent() As Byte
        Dim zlibFiles As New cls_zLib
        Dim i, intLength As Integer
        ' The whole text is loaded into memory, and the reader is closed before the temporary file
        ' is deleted below.
        Dim objStreamReader As StreamReader = File.OpenText(strTempFolder & strTempFileName)
        strContent = objStreamReader.ReadToEnd()
        objStreamReader.Close()

        ' The magic bytes C, E and B, which restore compares against.
        bytFileHeader(0) = Byte.Parse(Asc("C"))
        bytFileHeader(1) = Byte.Parse(Asc("E"))
        bytFileHeader(2) = Byte.Parse(Asc("B"))
        ' Bytes 3 to 6 store the character count with the highest byte first. For example, 70000
        ' characters give 0, 1, 17, 112, because 65536 + 17 × 256 + 112 = 70000. Restore passes
        ' this number to the decompressor as the expected size.
        bytFileHeader(3) = Byte.Parse((strContent.Length >> 24) And 255)
        bytFileHeader(4) = Byte.Parse((strContent.Length >> 16) And 255)
        bytFileHeader(5) = Byte.Parse((strContent.Length >> 8) And 255)
        bytFileHeader(6) = Byte.Parse((strContent.Length) And 255)
        ReDim bytContent(strContent.Length)
        Dim arrResult As cls_zLib.struczLibResult
        For i = 0 To strContent.Length - 1
            ' Asc maps each character to its byte in the current ANSI code page, one byte per
            ' character. Restore decodes the bytes with GetEncoding for the same code page.
            bytContent(i) = Byte.Parse(Asc(strContent.Chars(i)))
        Next
        ' The compressed bytes follow the header directly in the file, and restore treats
        ' everything after byte 7 as compressed data.
        arrResult = zlibFiles.funcCompByteArray(bytContent)
        bytBackupData = CType(arrResult.byteResult, Byte())

        'Find Folder And Archive
        Me.sfd_BackupFile.FileName = strFileName & Format(Now, "yyyyMMddHHmmss")
        ' The suggested name is the prefix followed by a yyyyMMddHHmmss timestamp, for example
        ' CEB_Log_ and the current time.
        If Me.sfd_BackupFile.ShowDialog = Windows.Forms.DialogResult.Cancel Then
            ' Cancelling deletes the temporary file and returns False, so the caller neither
            ' offers deletion nor reports success.
            Kill(strTempFolder & strTempFileName)
            objStreamReader = Nothing
            fs = Nothing
            bytFileHeader = Nothing
            bytBackupData = Nothing
            Return False
        End If
        If sfd_BackupFile.FileName <> "" Then strFullFileName = sfd_BackupFile.FileName
        Try
            fs = File.Create(strFullFileName)
            ' The header goes first, then the compressed data, which is the order restore reads
            ' them in.
            fs.Write(bytFileHeader, 0, bytFileHeader.Length)
            fs.Write(bytBackupData, 0, bytBackupData.Length)
        Catch err As Exception
            ErrorHandler(err, "frm_YedeklemeAraci->PackAndSave")
            MessageBox.Show(myDictionary("An Error Occured While Creating A Backup File") & vbCrLf & vbCrLf & _
                myDictionary("Error Message:") & vbCrLf & err.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Kill(strTempFolder & strTempFileName)
            objStreamReader = Nothing
            fs = Nothing
            bytFileHeader = Nothing
            bytBackupData = Nothing
            Return False
        Finally
            ' On the success path, this closes the written file before the temporary file is
            ' deleted.
            If fs IsNot Nothing Then fs.Close()
        End Try
        ' Success path: the temporary text is no longer needed once the .ceb file is written.
        Kill(strTempFolder & strTempFileName)
        objStreamReader = Nothing
        fs = Nothing
        bytFileHeader = Nothing
        bytBackupData = Nothing
        Return True
    End Function

#End Region

End Class
