Imports System.Data.OleDb

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists the entries whose field chosen by the field radios (intRehberSearchType, the radio's
    ''' Tag: 0 first name, 1 last name, 2 company) begins with the chosen letter; their ids go to
    ''' intRehberID in item order.
    ''' </summary>
    Private Sub UpdateRehberList()
        Dim sqlCommand As Odbc.OdbcCommand
        Dim strField As String

        Select Case intRehberSearchType
            Case 1
                strField = "pb_lastname"
            Case 2
                strField = "pb_company"
            Case Else
                strField = "pb_name"
        End Select
        sqlCommand = New Odbc.OdbcCommand("SELECT id, pb_name, pb_lastname, pb_company, pb_phonenumber FROM pb_item WHERE " & strField & " LIKE ? ORDER BY " & strField, oc1)
        sqlCommand.Parameters.Add(New Odbc.OdbcParameter(strField, strRehberSearchLetter & "%"))
        intRehberID = FillRehberListView(lsv_Rehber_Liste, sqlCommand, "frm_Main->UpdateRehberList")
    End Sub

    ''' <summary>
    ''' Lists the entries that hold every search text (blnRehberSearchByAnd) or any of them, each
    ''' text anywhere in its field; their ids go to intRehberAramaID in item order. Empty texts are
    ''' left out, and with none the list is empty.
    ''' </summary>
    Private Sub UpdateRehberArama()
        Dim sqlCommand As New Odbc.OdbcCommand("", oc1)
        Dim strCriteria() As String = {strRehberSearchIsim, strRehberSearchSoyad, strRehberSearchSirket, strRehberSearchTelefon}
        Dim strFields() As String = {"pb_name", "pb_lastname", "pb_company", "pb_phonenumber"}
        Dim strWhere As String = ""
        Dim i As Integer

        For i = 0 To strFields.Length - 1
            If strCriteria(i) <> "" Then
                If strWhere <> "" Then strWhere &= IIf(blnRehberSearchByAnd, " AND ", " OR ")
                strWhere &= strFields(i) & " LIKE ?"
                sqlCommand.Parameters.Add(New Odbc.OdbcParameter(strFields(i), "%" & strCriteria(i) & "%"))
            End If
        Next
        If strWhere = "" Then strWhere = "0 = 1"
        sqlCommand.CommandText = "SELECT id, pb_name, pb_lastname, pb_company, pb_phonenumber FROM pb_item WHERE " & strWhere & " ORDER BY pb_name, pb_lastname"
        intRehberAramaID = FillRehberListView(lsv_Rehber_Arama, sqlCommand, "frm_Main->UpdateRehberArama")
    End Sub

    ''' <summary>
    ''' Fills a phonebook list view (first name, last name, company, phone number in columns 0 to
    ''' 3) from the rows of sqlCommand and returns their ids in item order.
    ''' </summary>
    Private Function FillRehberListView(ByVal lsvList As ListView, ByVal sqlCommand As Odbc.OdbcCommand, ByVal strSource As String) As Integer()
        Dim oda As Odbc.OdbcDataReader
        Dim lstID As New List(Of Integer)
        Dim itmItem As ListViewItem

        lsvList.Items.Clear()
        Try
            oda = sqlCommand.ExecuteReader
            While oda.Read
                itmItem = lsvList.Items.Add(oda("pb_name") & "")
                itmItem.SubItems.Add(oda("pb_lastname") & "")
                itmItem.SubItems.Add(oda("pb_company") & "")
                itmItem.SubItems.Add(oda("pb_phonenumber") & "")
                lstID.Add(oda("id"))
            End While
            oda.Close()
        Catch excp As Exception
            ErrorHandler(excp, strSource)
            MessageBox.Show(myDictionary("An Error Occured While Reading A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & excp.Message, _
                            myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return lstID.ToArray
    End Function

    ''' <summary>
    ''' Marks the phone cell of each new entry whose number (as the save handler cleans it) already
    ''' stands in pb_item, and clears the marks of the others. The save handler asks whether marked
    ''' entries overwrite.
    ''' </summary>
    Private Sub CheckCollidingPhonenumbers()
        Dim sqlCommand As Odbc.OdbcCommand
        Dim drw As DataRow

        Try
            For Each drw In dtsRehber.Tables(0).Rows
                If drw.RowState = DataRowState.Detached OrElse drw.RowState = DataRowState.Deleted Then Continue For
                drw.ClearErrors()
                sqlCommand = New Odbc.OdbcCommand("SELECT COUNT(*) FROM pb_item WHERE pb_phonenumber = ?", oc1)
                sqlCommand.Parameters.Add(New Odbc.OdbcParameter("pb_phonenumber", CleanNumeric(drw(3) & "")))
                If sqlCommand.ExecuteScalar() > 0 Then
                    drw.SetColumnError(3, myDictionary("Duplicate records found in new datas."))
                End If
            Next
        Catch excp As Exception
            ErrorHandler(excp, "frm_Main->CheckCollidingPhonenumbers")
            MessageBox.Show(myDictionary("An Error Occured While Reading A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & excp.Message, _
                            myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the sheet and columns chosen in frm_RehberExcelImport (the strExcel* globals) through
    ''' Jet, adds each row with a phone number to the new entries and saves them as the save button
    ''' does. A failed read saves nothing and keeps the rows read so far among the new entries.
    ''' </summary>
    Private Sub ImportRehberFromExcel()
        Dim daoAdapter As OleDbDataAdapter
        Dim dtbExcel As New DataTable
        Dim drw As DataRow
        Dim TelNo As String

        Try
            daoAdapter = New OleDbDataAdapter("SELECT * FROM [" & strExcelSheetName & "]", "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strExcelFileName & ";Extended Properties=" & Chr(34) & "Excel 8.0;HDR=Yes;IMEX=1" & Chr(34))
            daoAdapter.Fill(dtbExcel)
            For Each drw In dtbExcel.Rows
                TelNo = CleanNumeric(drw(intExcelColumnIndexTelefon) & "")
                If TelNo <> "" Then
                    dtsRehber.Tables(0).Rows.Add(New Object() {drw(intExcelColumnIndexIsim) & "", drw(intExcelColumnIndexSoyad) & "", drw(intExcelColumnIndexSirket) & "", TelNo})
                End If
            Next
        Catch excp As Exception
            ErrorHandler(excp, "frm_Main->ImportRehberFromExcel")
            MessageBox.Show(myDictionary("An Error Occured While Reading From Excel File") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & excp.Message, _
                            myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        btn_Rehber_Kaydet_Click(btn_Rehber_Kaydet, EventArgs.Empty)
    End Sub

End Class
