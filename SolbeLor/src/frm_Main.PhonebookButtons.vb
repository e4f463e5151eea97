' These handlers save the pending phonebook grid into pb_item, edit or delete entries picked in
' the list and search views, start an Excel import, and run searches. Saves and deletes wrap their
' statements in BEGIN TRANSACTION and COMMIT on the shared connection oc1. On any exception,
' RollbackRehberTransaction ends the transaction before the error is logged and shown. Saves and
' deletes then reload both views through UpdateRehberList and UpdateRehberArama. Edits open a
' modal frm_RehberDuzenleme that gets the row id in its Tag, and they reload only when the shared
' flag blnUpdatePhonebook is set after the dialog closes.
Imports Microsoft.Data

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    Private Sub btn_Rehber_Kaydet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Rehber_Kaydet.Click
        Dim intIndex As Integer
        Dim TelNo As String
        Dim sqlCommand As Odbc.OdbcCommand
        Dim strName, strLastName, strCompany As String
        ' myResult starts as Yes, so when no duplicates are found the save keeps REPLACE mode
        ' without asking.
        Dim strInsertOrReplace As String = "REPLACE"
        Dim myResult As System.Windows.Forms.DialogResult = Windows.Forms.DialogResult.Yes

        ' The grid shows the pending rows. The error count read after CheckCollidingPhonenumbers
        ' decides whether the user is asked about overwriting.
        dtg_Rehber_YeniKayit.DataSource = dtsRehber.Tables(0)
        CheckCollidingPhonenumbers()
        If dtsRehber.Tables(0).GetErrors.Length > 0 Then
            ' Yes keeps REPLACE so existing numbers are overwritten, and No switches to IGNORE so
            ' existing rows stay. Cancel skips the save but still refreshes the lists, leaving the
            ' pending rows in the grid.
            myResult = MessageBox.Show(myDictionary("Duplicate records found in new datas.") & vbNewLine & myDictionary("Would you like to overwrite?"), myDictionary("Warning!"), _
                                          MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If myResult = Windows.Forms.DialogResult.Cancel Then
                GoTo RefreshLists
            End If
        End If
        If myResult = Windows.Forms.DialogResult.Yes Then
            strInsertOrReplace = "REPLACE"
        ElseIf myResult = Windows.Forms.DialogResult.No Then
            strInsertOrReplace = "IGNORE"
        End If
        Try

            sqlCommand = New Odbc.OdbcCommand("BEGIN TRANSACTION", oc1)
            sqlCommand.ExecuteNonQuery()
            ' Columns are read by position: 0 is the name, 1 the last name, 2 the company and 3
            ' the phone number. A row whose number is empty after CleanNumeric is skipped
            ' entirely.
            For intIndex = 0 To dtsRehber.Tables(0).Rows.Count - 1
                strName = CleanString(dtsRehber.Tables(0).Rows(intIndex)(0) & "")
                strLastName = CleanString(dtsRehber.Tables(0).Rows(intIndex)(1) & "")
                strCompany = CleanString(dtsRehber.Tables(0).Rows(intIndex)(2) & "")
                TelNo = CleanNumeric(dtsRehber.Tables(0).Rows(intIndex)(3) & "")


                If TelNo <> "" Then

                    ' SQLite takes the mode directly as INSERT OR REPLACE or INSERT OR IGNORE, so
                    ' which rows count as conflicting is decided by the table's unique
                    ' constraints. Any database type other than the two cases writes nothing, yet
                    ' still commits and reports success.
                    Select Case CType(cfgDatabaseType, DatabaseType)
                        Case DatabaseType.SQLite
                            sqlCommand = New Odbc.OdbcCommand("INSERT OR " & strInsertOrReplace & " INTO pb_item (pb_phonenumber, pb_name, pb_lastname, pb_company) " & _
                                                              "VALUES (?,?,?,?)", oc1)
                            sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_phonenumber", TelNo))
                            sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_name", strName))
                            sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_lastname", strLastName))
                            sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_company", strCompany))
                            sqlCommand.ExecuteNonQuery()
                        ' This branch counts rows with the same number first. A count of 0 inserts
                        ' the row. Otherwise it updates only in REPLACE mode, and in IGNORE mode
                        ' the existing row is left untouched.
                        Case DatabaseType.SQLServer
                            sqlCommand = New Odbc.OdbcCommand("SELECT COUNT(*) FROM pb_item WHERE pb_phonenumber = ?", oc1)
                            sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_phonenumber", TelNo))
                            If sqlCommand.ExecuteScalar() = 0 Then
                                sqlCommand = New Odbc.OdbcCommand("INSERT INTO pb_item (pb_phonenumber, pb_name, pb_lastname, pb_company) " & _
                                                              "VALUES (?,?,?,?)", oc1)
                                sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_phonenumber", TelNo))
                                sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_name", strName))
                                sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_lastname", strLastName))
                                sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_company", strCompany))
                                sqlCommand.ExecuteNonQuery()
                            ElseIf strInsertOrReplace = "REPLACE" Then
                                ' Parameters bind to the ? marks by position, so the phone number
                                ' is added last here to match the WHERE clause.
                                sqlCommand = New Odbc.OdbcCommand("UPDATE pb_item SET pb_name = ?, pb_lastname = ?, pb_company = ? " & _
                                                                       "WHERE pb_phonenumber = ?", oc1)
                                sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_name", strName))
                                sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_lastname", strLastName))
                                sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_company", strCompany))
                                sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_phonenumber", TelNo))
                                sqlCommand.ExecuteNonQuery()
                            End If

                    End Select
                End If
            Next
            ' COMMIT runs only after every row succeeds, and a failure on any row rolls back the
            ' whole batch.
            sqlCommand = New Odbc.OdbcCommand("COMMIT", oc1)
            sqlCommand.ExecuteNonQuery()
        Catch excp As Exception
            RollbackRehberTransaction()
            ErrorHandler(excp, "frm_Main->btn_Rehber_Kaydet_Click")
            MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & excp.Message, _
                            myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure the pending rows are not cleared, so the user can correct them and save
            ' again.
            GoTo RefreshLists
        End Try
        MessageBox.Show(myDictionary("Records are successfully entered"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Pending rows are removed only after a successful commit. The saved row index is reset to
        ' 0 to match the emptied table.
        While dtsRehber.Tables(0).Rows.Count > 0
            dtsRehber.Tables(0).Rows.RemoveAt(0)
        End While
        intRehberPreviousRowIndex = 0

' The cancel, error and success paths all meet here, so both views always reload after a save
' attempt.
RefreshLists:
        UpdateRehberList()
        UpdateRehberArama()

    End Sub

    ''' <summary>
    ''' This also handles a double-click on the list, so both actions open the same edit dialog.
    ''' </summary>
    Private Sub btn_Rehber_Liste_Degistir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Rehber_Liste_Degistir.Click, lsv_Rehber_Liste.DoubleClick
        Dim xfrm_RehberDuzenleme As frm_RehberDuzenleme

        ' The dialog is created before the selection is checked and is disposed at the end on
        ' every path.
        xfrm_RehberDuzenleme = New frm_RehberDuzenleme
        If lsv_Rehber_Liste.SelectedItems.Count > 0 Then
            If lsv_Rehber_Liste.SelectedItems.Count = 1 Then
                ' intRehberID maps the list row's index to the record id, which the dialog
                ' receives through its Tag.
                xfrm_RehberDuzenleme.Tag = intRehberID(lsv_Rehber_Liste.SelectedItems.Item(0).Index)
                xfrm_RehberDuzenleme.ShowDialog()
                ' The flag is cleared before reloading, so a later dialog close reloads again only
                ' if the flag is set anew.
                If blnUpdatePhonebook Then
                    blnUpdatePhonebook = False
                    UpdateRehberList()
                    UpdateRehberArama()
                End If
            Else
                MessageBox.Show(myDictionary("You cannot change more than one records at a time"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
        xfrm_RehberDuzenleme.Dispose()
    End Sub

    Private Sub btn_Rehber_Liste_Sil_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Rehber_Liste_Sil.Click
        Dim sqlCommand As Odbc.OdbcCommand
        Dim intIndex As Integer
        If lsv_Rehber_Liste.SelectedItems.Count > 0 Then
            If MessageBox.Show(myDictionary("Are you sure to delete selected records?"), myDictionary("Warning!"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Try
                    sqlCommand = New Odbc.OdbcCommand("BEGIN TRANSACTION", oc1)
                    sqlCommand.ExecuteNonQuery()
                    ' Each selected item's id is looked up by its list index and placed into the
                    ' DELETE text as a number. Running all deletes in one transaction means a
                    ' failure removes none of them.
                    For intIndex = 0 To lsv_Rehber_Liste.SelectedItems.Count - 1
                        sqlCommand = New Odbc.OdbcCommand("DELETE FROM pb_item WHERE id = " & CStr(intRehberID(lsv_Rehber_Liste.SelectedItems.Item(intIndex).Index)), oc1)
                        sqlCommand.ExecuteNonQuery()
                    Next
                    sqlCommand = New Odbc.OdbcCommand("COMMIT", oc1)
                    sqlCommand.ExecuteNonQuery()
                Catch excp As Exception
                    RollbackRehberTransaction()
                    ErrorHandler(excp, "frm_Main->btn_Rehber_Liste_Sil_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & excp.Message, _
                                    myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
                ' The reload runs whether the deletes were committed or rolled back.
                UpdateRehberList()
                UpdateRehberArama()
            End If
        End If
    End Sub

    Private Sub btn_Rehber_ExceldenAl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Rehber_ExceldenAl.Click
        Dim xfrm_RehberExcelImport As frm_RehberExcelImport = New frm_RehberExcelImport

        ' The chosen file name reaches the import dialog through its Tag. ImportRehberFromExcel
        ' runs only if the dialog leaves its Tag as an empty string when it closes, and any other
        ' value skips the import.
        If ofd_ExcelFileSelector.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then
            If ofd_ExcelFileSelector.FileName <> "" Then
                xfrm_RehberExcelImport.Tag = ofd_ExcelFileSelector.FileName
                xfrm_RehberExcelImport.ShowDialog()
                If xfrm_RehberExcelImport.Tag = "" Then
                    ImportRehberFromExcel()
                End If
            End If
        End If

    End Sub

    '----------------------------------------------------------------------------------------------------

    Private Sub btn_Rehber_Arama_AramaYap_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Rehber_Arama_AramaYap.Click
        ' The criteria are cleaned with the same CleanString and CleanNumeric calls used when
        ' saving, so they compare against stored values in the same form. The AND radio button
        ' selects whether all fields must match.
        strRehberSearchIsim = CleanString(txt_Rehber_Arama_Isim.Text)
        strRehberSearchSoyad = CleanString(txt_Rehber_Arama_Soyad.Text)
        strRehberSearchSirket = CleanString(txt_Rehber_Arama_Sirket.Text)
        strRehberSearchTelefon = CleanNumeric(txt_Rehber_Arama_Telefon.Text)
        blnRehberSearchByAnd = rad_Rehber_Arama_Ve.Checked
        UpdateRehberArama()
    End Sub

    '----------------------------------------------------------------------------------------------------

    Private Sub btn_Rehber_Arama_Degistir_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Rehber_Arama_Degistir.Click, lsv_Rehber_Arama.DoubleClick
        ' This works the same as list editing, but ids come from intRehberAramaID, which follows
        ' the search result rows.
        Dim xfrm_RehberDuzenleme As frm_RehberDuzenleme

        xfrm_RehberDuzenleme = New frm_RehberDuzenleme
        If lsv_Rehber_Arama.SelectedItems.Count > 0 Then
            If lsv_Rehber_Arama.SelectedItems.Count = 1 Then
                xfrm_RehberDuzenleme.Tag = intRehberAramaID(lsv_Rehber_Arama.SelectedItems.Item(0).Index)
                xfrm_RehberDuzenleme.ShowDialog()
                If blnUpdatePhonebook Then
                    blnUpdatePhonebook = False
                    UpdateRehberList()
                    UpdateRehberArama()
                End If
            Else
                MessageBox.Show(myDictionary("You cannot change more than one records at a time"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End If
        xfrm_RehberDuzenleme.Dispose()
    End Sub

    '----------------------------------------------------------------------------------------------------

    Private Sub btn_Rehber_Arama_Sil_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btn_Rehber_Arama_Sil.Click
        Dim sqlCommand As Odbc.OdbcCommand
        Dim intIndex As Integer
        If lsv_Rehber_Arama.SelectedItems.Count > 0 Then
            If MessageBox.Show(myDictionary("Are you sure to delete selected records?"), myDictionary("Warning!"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                Try
                    sqlCommand = New Odbc.OdbcCommand("BEGIN TRANSACTION", oc1)
                    sqlCommand.ExecuteNonQuery()
                    For intIndex = 0 To lsv_Rehber_Arama.SelectedItems.Count - 1
                        ' Ids come from the search results' index map, and the same all-or-nothing
                        ' transaction applies as in the list delete.
                        sqlCommand = New Odbc.OdbcCommand("DELETE FROM pb_item WHERE id = " & CStr(intRehberAramaID(lsv_Rehber_Arama.SelectedItems.Item(intIndex).Index)), oc1)
                        sqlCommand.ExecuteNonQuery()
                    Next
                    sqlCommand = New Odbc.OdbcCommand("COMMIT", oc1)
                    sqlCommand.ExecuteNonQuery()
                Catch excp As Exception
                    RollbackRehberTransaction()
                    ErrorHandler(excp, "frm_Main->btn_Rehber_Arama_Sil_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & excp.Message, _
                                    myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
                ' Both views reload whatever the outcome, because a deleted record may appear in
                ' either one.
                UpdateRehberList()
                UpdateRehberArama()
            End If
        End If
    End Sub

    Private Sub RollbackRehberTransaction()
        ' Ends an open transaction after a failed save or delete; a failing rollback is ignored.
        Try
            Dim rollbackCommand As New Odbc.OdbcCommand("ROLLBACK", oc1)
            rollbackCommand.ExecuteNonQuery()
        Catch
        End Try
    End Sub
End Class
