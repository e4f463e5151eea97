Option Strict Off
Option Explicit On

Imports Microsoft.Data

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    Private Sub cmdInsert_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdInsert.Click
        InsertRowsToPrefixTable()
    End Sub
    ''' <summary>
    ''' Only Yes saves. No and Cancel, or a save that fails, leave the prefix list and the edit
    ''' flags as they are.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSave.Click
        Dim strPrefixDestination As String
        If MessageBox.Show(myDictionary("SaveChanges"), "", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            If Not SavePrefixList() Then Exit Sub
            mblnGridEditMode = False
            mblnOperatorEditMode = False
            mblnCellEditMode = False
            LoadPrefixList()
            ColorizePrefixGrid()
            MessageBox.Show(myDictionary("SaveSuccessful"), "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub
    Private Sub cmdApply_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdApply.Click
        Dim r As ADODB.Recordset
        Dim strSQL As String
        Dim strDescription As String
        Dim cmd As Odbc.OdbcCommand
        Dim blnContinuous As Integer
        ' Non-empty description text applies the tariff for the selected date. Empty text instead
        ' deletes the blTariff row for that date and key.
        If Len(cmbPrefixDesc.Text) Then
            strDescription = CType(cmbPrefixDesc.SelectedItem, clsItemData).ItemData
            blnContinuous = CInt(IIf(chkContinuous.CheckState <> CheckState.Unchecked, 1, 0))
            ' The continuous flag is always 0 or 1, so it goes straight into the SQL text. The
            ' other three values bind to the ? marks by position, so the Add calls must stay in
            ' this order. SQLite has no stored procedures: its form stores the row itself and binds
            ' the flag as a fourth value.
            strSQL = "UpdateTariff ?,?,?," & CStr(blnContinuous)
            If cfgDatabaseType = DatabaseType.SQLite Then strSQL = "INSERT OR REPLACE INTO blTariff (start_date, tariff_key, prefix_key, continuous) VALUES (?, ?, ?, ?)"
            cmd = New Odbc.OdbcCommand(strSQL, oc1)
            ' This uses the same yyyy-MM-dd form as the delete branch, so apply and delete address
            ' the same start_date.
            cmd.Parameters.Add(New Odbc.OdbcParameter("start_date", Format(GetSelectedDate, "yyyy-MM-dd")))
            cmd.Parameters.Add(New Odbc.OdbcParameter("tariff_key", mItem.strKey1 & ""))
            cmd.Parameters.Add(New Odbc.OdbcParameter("description", strDescription & ""))
            If cfgDatabaseType = DatabaseType.SQLite Then cmd.Parameters.Add(New Odbc.OdbcParameter("continuous", blnContinuous))
            cmd.ExecuteNonQuery()
        Else
            strSQL = "DELETE FROM blTariff WHERE start_date=? AND tariff_key=?"
            cmd = New Odbc.OdbcCommand(strSQL, oc1)
            cmd.Parameters.Add(New Odbc.OdbcParameter("start_date", Format(GetSelectedDate, "yyyy-MM-dd")))
            cmd.Parameters.Add(New Odbc.OdbcParameter("tariff_key", mItem.strKey1 & ""))
            cmd.ExecuteNonQuery()
        End If
        LoadChargingTable(grdDates.Row, grdDates.Col)
        cmd = Nothing
    End Sub
    Private Sub cmdDeleteAll_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdDeleteAll.Click
        Dim strSQL As String
        Dim cmd As Odbc.OdbcCommand
        ' Button3 is Cancel, so pressing Enter does not clear the table.
        If MessageBox.Show(myDictionary("DeleteAll"), "", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button3) = Windows.Forms.DialogResult.Yes Then
            strSQL = "DELETE FROM blTariff WHERE tariff_key=?"
            cmd = New Odbc.OdbcCommand(strSQL, oc1)
            cmd.Parameters.Add(New Odbc.OdbcParameter("tariff_key", mItem.strKey1 & ""))
            cmd.ExecuteNonQuery()
            LoadChargingTable(-1, -1)
            MessageBox.Show(myDictionary("ChargingTableCleared"), "", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        cmd = Nothing
    End Sub
End Class
