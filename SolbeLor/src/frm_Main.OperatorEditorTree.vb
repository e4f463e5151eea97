Option Strict Off
Option Explicit On

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A click selects the node under the mouse and loads it; the right button then opens the edit
    ''' menu, also over an empty tree. Items of a fixed operator cannot be edited, deleted or added
    ''' to, and a prefix table needs a tariff.
    ''' </summary>
    Private Sub tvOperator_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles tvOperator.MouseDown
        Dim tnNode As TreeNode = tvOperator.GetNodeAt(e.X, e.Y)
        Dim mniItem As MenuItem

        If Not tnNode Is Nothing Then tvOperator.SelectedNode = tnNode
        LoadSelectedItem()
        mni_New_NewPrefix.Enabled = GetOwnerKey(1) <> "" And Not mItem.blnIsFixed
        For Each mniItem In New MenuItem() {mni_New_NewTariff, mni_Edit, mni_Delete}
            mniItem.Enabled = GetOwnerKey(0) <> "" And Not mItem.blnIsFixed
        Next
        If e.Button = MouseButtons.Right Then ctm_HM_Edit.Show(tvOperator, New Point(e.X, e.Y))
    End Sub

    ''' <summary>
    ''' Loads the selected node into mItem, its prefix list and tariff calendar, the prefix tables
    ''' the calendar can apply (an empty choice clears a day), and shows the panel that fits it.
    ''' </summary>
    Private Sub LoadSelectedItem()
        Dim dtvPrefix As DataView
        Dim intRow As Integer

        If tvOperator.SelectedNode Is Nothing Then Exit Sub
        SetItem()
        LoadPrefixList()
        LoadChargingTable()

        cmbPrefixDesc.Items.Clear()
        cmbPrefixDesc.Items.Add(New clsItemData("", ""))
        dtvPrefix = New DataView(dtsPrefix.Tables(0), "tariff_key='" & mItem.strKey1 & "'", "name", DataViewRowState.CurrentRows)
        For intRow = 0 To dtvPrefix.Count - 1
            cmbPrefixDesc.Items.Add(New clsItemData(dtvPrefix(intRow).Item("name") & GetDescription(dtvPrefix(intRow).Item("description")), dtvPrefix(intRow).Item("prefix_key").ToString))
        Next

        pnl_OperatorEditor_Yardim.Visible = (mItem.siItemType = SelectedItemEnum.siOperator)
        pnl_OperatorEditor_Takvim.Visible = (mItem.siItemType = SelectedItemEnum.siTariff)
        pnl_OperatorEditor_Yonler.Visible = (mItem.siItemType = SelectedItemEnum.siPrefix)
        lbl_OperatorEditor_Bolum.Text = myDictionary(Choose(mItem.siItemType + 1, "TabHelp", "TabSchedule", "TabPrefix", "TabHelp"))
    End Sub

    ''' <summary>The key of the selected node or of its owner at a tree level (0 operator, 1 tariff); "" if none.</summary>
    Private Function GetOwnerKey(ByVal intLevel As Integer) As String
        Dim tnNode As TreeNode = tvOperator.SelectedNode

        If tnNode Is Nothing OrElse tnNode.Level < intLevel OrElse intLevel < 0 Then Return ""
        Do While tnNode.Level > intLevel
            tnNode = tnNode.Parent
        Loop
        Return CStr(tnNode.Tag).Substring(1)
    End Function

    ''' <summary>
    ''' Runs the statements on oc1, each with the same values, then reloads the billing data sets
    ''' and the tree, and selects strSelectedKey.
    ''' </summary>
    Private Sub UpdateBillingTables(ByVal strSelectedKey As String, ByVal strCommands() As String, ByVal ParamArray objValues() As Object)
        Dim strCommand As String
        Dim objValue As Object
        Dim oc1Command As OdbcCommand

        Try
            For Each strCommand In strCommands
                oc1Command = New OdbcCommand(strCommand, oc1)
                For Each objValue In objValues
                    oc1Command.Parameters.Add(New OdbcParameter("", objValue))
                Next
                oc1Command.ExecuteNonQuery()
            Next
        Catch ex As Exception
            ErrorHandler(ex, "frm_Main->UpdateBillingTables")
            MessageBox.Show(myDictionary("An Error Occured While Updating A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, _
                            myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        InitDataSet_Operators()
        InitDataSet_Tariffs()
        InitDataSet_Prefix()
        InitDataSet_PrefixList()
        LoadTreeView(strSelectedKey)
        LoadSelectedItem()
        oc1Command = Nothing
    End Sub

    ''' <summary>Asks frm_Edit for a name and description; Nothing when cancelled.</summary>
    Private Function EditItem(ByVal strName As String, ByVal strDescription As String) As frm_Edit
        Dim frmEdit As New frm_Edit

        frmEdit.ItemName = strName
        frmEdit.Description = strDescription
        If frmEdit.ShowDialog() = Windows.Forms.DialogResult.OK Then Return frmEdit
        Return Nothing
    End Function

    Private Sub mni_New_NewOperator_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_New_NewOperator.Click
        Dim frmEdit As frm_Edit = EditItem("", "")
        Dim strKey As String = Guid.NewGuid.ToString

        If Not frmEdit Is Nothing Then
            UpdateBillingTables(strKey, New String() {"INSERT INTO blOperator (operator_key, name, description, isfixed) VALUES (?, ?, ?, 0)"}, strKey, frmEdit.ItemName, frmEdit.Description)
        End If
    End Sub

    Private Sub mni_New_NewTariff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_New_NewTariff.Click
        AddBillingItem(0, "INSERT INTO blTariffDescription (tariff_key, operator_key, name, description) VALUES (?, ?, ?, ?)")
    End Sub

    Private Sub mni_New_NewPrefix_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_New_NewPrefix.Click
        AddBillingItem(1, "INSERT INTO blPrefixDescription (prefix_key, tariff_key, name, description) VALUES (?, ?, ?, ?)")
    End Sub

    ''' <summary>
    ''' Inserts a tariff or prefix table (new key, owner key, name, description) under the owner of
    ''' the selection at the tree level intOwnerLevel: a tariff goes to an operator (level 0), a
    ''' prefix table to a tariff (level 1).
    ''' </summary>
    Private Sub AddBillingItem(ByVal intOwnerLevel As Integer, ByVal strCommand As String)
        Dim frmEdit As frm_Edit
        Dim strKey As String = Guid.NewGuid.ToString
        Dim strOwnerKey As String = GetOwnerKey(intOwnerLevel)

        If strOwnerKey = "" Or mItem.blnIsFixed Then Exit Sub
        frmEdit = EditItem("", "")
        If Not frmEdit Is Nothing Then UpdateBillingTables(strKey, New String() {strCommand}, strKey, strOwnerKey, frmEdit.ItemName, frmEdit.Description)
    End Sub

    Private Sub mni_Edit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_Edit.Click
        Dim frmEdit As frm_Edit

        If tvOperator.SelectedNode Is Nothing Or mItem.blnIsFixed Then Exit Sub
        frmEdit = EditItem(mItem.strName, mItem.strDescription)
        If Not frmEdit Is Nothing Then
            UpdateBillingTables(mItem.strKey1, New String() {Choose(mItem.siItemType + 1, _
                "UPDATE blOperator SET name = ?, description = ? WHERE operator_key = ?", _
                "UPDATE blTariffDescription SET name = ?, description = ? WHERE tariff_key = ?", _
                "UPDATE blPrefixDescription SET name = ?, description = ? WHERE prefix_key = ?")}, frmEdit.ItemName, frmEdit.Description, mItem.strKey1)
        End If
    End Sub

    ''' <summary>
    ''' Deletes the item with what hangs from it: an operator's tariffs, a tariff's prefix tables and
    ''' calendar, a prefix table's prices. The owner of the item is selected afterwards.
    ''' </summary>
    Private Sub mni_Delete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_Delete.Click
        Dim strTariffs As String = ""
        Dim strPrefixes As String = "?"
        Dim strCommands As New List(Of String)

        If tvOperator.SelectedNode Is Nothing Or mItem.blnIsFixed Then Exit Sub
        If MessageBox.Show(myDictionary("Are you sure to delete selected records?"), myDictionary("Warning!"), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            If mItem.siItemType = SelectedItemEnum.siOperator Then strTariffs = "SELECT tariff_key FROM blTariffDescription WHERE operator_key = ?"
            If mItem.siItemType = SelectedItemEnum.siTariff Then strTariffs = "?"
            If Len(strTariffs) Then strPrefixes = "SELECT prefix_key FROM blPrefixDescription WHERE tariff_key IN (" & strTariffs & ")"
            strCommands.Add("DELETE FROM blPrefix WHERE prefix_key IN (" & strPrefixes & ")")
            strCommands.Add("DELETE FROM blPrefixDescription WHERE prefix_key IN (" & strPrefixes & ")")
            If Len(strTariffs) Then
                strCommands.Add("DELETE FROM blTariff WHERE tariff_key IN (" & strTariffs & ")")
                strCommands.Add("DELETE FROM blTariffDescription WHERE tariff_key IN (" & strTariffs & ")")
            End If
            If mItem.siItemType = SelectedItemEnum.siOperator Then strCommands.Add("DELETE FROM blOperator WHERE operator_key = ?")
            UpdateBillingTables(GetOwnerKey(tvOperator.SelectedNode.Level - 1), strCommands.ToArray(), mItem.strKey1)
        End If
    End Sub

    Private Sub mni_AddNewRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_AddNewRow.Click
        InsertRowsToPrefixTable()
    End Sub

    ''' <summary>The right button opens the grid menu of the prefix list.</summary>
    Private Sub grdPrefix_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdPrefix.MouseUp
        If e.Button = MouseButtons.Right Then ctm_HM_Grid.Show(grdPrefix, New Point(e.X, e.Y))
    End Sub

    ''' <summary>A new month redraws the calendar of the selected tariff.</summary>
    Private Sub dtpDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDate.ValueChanged
        If mItem.siItemType = SelectedItemEnum.siTariff Then LoadChargingTable(-1, -1)
    End Sub

End Class
