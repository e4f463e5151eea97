' Edits one external-line row of tnk_main, chosen by the id held in the form's Tag, which must be
' set before the form loads. On load the labels are translated, InitForm fills the controls from
' the matching row of dtsHatlar's first table and from the tariff and type lookup tables, and the
' loaded values are copied into the First* fields. Save validates the input, rejects a name
' already used by another row, writes the row, reloads the dataset and refills the form. On close
' the copied values are compared with the dataset row, and blnUpdateTrunk is raised if anything
' changed.
Imports Microsoft.Data.Odbc

Public Class frm_HatDuzenleme

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Current values as InitForm last read them from the dataset row; Load copies them into the
    ''' First* fields.
    ''' </summary>
    Private strTrunkName As String = ""
    Private intTrunkID As Integer = 0
    Private strTrunk As String = ""
    Private strDescription As String = ""
    Private strNumber As String = ""
    Private strPriceKey As String = ""
    Private intBilling As Integer = 0
    Private intTypeID As Integer = 0
    Private intMinimumDuration As Integer = 0
    ''' <summary>
    ''' Values as they stood when the form opened; saves never touch them, so Closed can tell
    ''' whether any save changed the row.
    ''' </summary>
    Private strFirstTrunk As String = ""
    Private strFirstDescription As String = ""
    Private strFirstNumber As String = ""
    Private strFirstPriceKey As String = ""
    Private intFirstBilling As Integer = 0
    Private intFirstTypeID As Integer = 0
    Private intFirstMinimumDuration As Integer = 0
    ''' <summary>
    ''' Line name as last stored, excluded from the duplicate-name check so the row's own name does
    ''' not count as a conflict.
    ''' </summary>
    Private strPreviousTrunk As String = ""

    ''' <summary>
    ''' InitForm must run before the copies below, because it is what fills strTrunk and the other
    ''' current fields.
    ''' </summary>
    Private Sub frm_HatDuzenleme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetLanguage()

        InitForm()

        strFirstTrunk = strTrunk
        strFirstDescription = strDescription
        strFirstNumber = strNumber
        strFirstPriceKey = strPriceKey
        intFirstBilling = intBilling
        intFirstTypeID = intTypeID
        intFirstMinimumDuration = intMinimumDuration

        strPreviousTrunk = strTrunk
    End Sub

    ''' <summary>
    ''' Any save reloads dtsHatlar, so this lookup sees the stored values; the flag is only ever set
    ''' here, never cleared.
    ''' </summary>
    Private Sub frm_HatDuzenleme_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim dtvHatlar As New DataView(dtsHatlar.Tables(0))
        Dim intRow As Integer
        dtvHatlar.Sort = "id"
        ' Find on a view sorted by id returns the row index, or -1 when the id is gone, which also
        ' counts as a change.
        intRow = dtvHatlar.Find(intTrunkID)
        If intRow = -1 Then
            blnUpdateTrunk = True
        ElseIf strFirstTrunk <> dtvHatlar(intRow)("tnk_trunk") Then
            blnUpdateTrunk = True
        ElseIf strFirstDescription <> dtvHatlar(intRow)("tnk_name") Then
            blnUpdateTrunk = True
        ElseIf strFirstNumber <> dtvHatlar(intRow)("tnk_phonenumber") Then
            blnUpdateTrunk = True
        ElseIf strFirstPriceKey <> dtvHatlar(intRow)("tariff_key").ToString Then
            blnUpdateTrunk = True
        ElseIf intFirstBilling <> dtvHatlar(intRow)("billing_type") Then
            blnUpdateTrunk = True
        ElseIf intFirstTypeID <> dtvHatlar(intRow)("tnk_typeid") Then
            blnUpdateTrunk = True
        ElseIf intFirstMinimumDuration <> dtvHatlar(intRow)("tnk_minduration") Then
            blnUpdateTrunk = True
        End If
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each failed check appends a label to strTmp; any text in it blocks the update and is shown
    ''' in one warning.
    ''' </summary>
    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        Dim strTmp As String = ""
        Dim strTelekom As String
        Dim strMinimumDuration As String
        Dim intBirim As Integer
        Dim intTip As Integer
        Dim intRadio As Integer
        Dim cmdHatlar As OdbcCommand

        ' Counts other rows already using the new name; renaming A to B when B exists gives 1,
        ' while keeping A gives 0 because rows named A are excluded.
        cmdHatlar = New OdbcCommand("SELECT COUNT(*) FROM tnk_main WHERE tnk_trunk = ? AND tnk_trunk <> ?", oc1)
        cmdHatlar.Parameters.Add(New OdbcParameter("@tnk_trunk", Trim(txt_Hat.Text)))
        cmdHatlar.Parameters.Add(New OdbcParameter("@previous_trunk", strPreviousTrunk))
        If cmdHatlar.ExecuteScalar = 1 Then
            strTmp &= myDictionary("External line has been defined before") & vbNewLine
        End If

        ' Line name and description may be left empty, but the number must always pass
        ' AlphanumericCheck.
        If Not AlphanumericCheck(txt_Hat.Text) And txt_Hat.Text <> "" Then
            strTmp &= myDictionary("Line") & vbNewLine
        End If

        If Not AlphanumericCheck(txt_Tanim.Text) And txt_Tanim.Text <> "" Then
            strTmp &= myDictionary("Definition") & vbNewLine
        End If

        If Not AlphanumericCheck(txt_Numara.Text) Then
            strTmp &= myDictionary("Number") & vbNewLine
        End If

        If strTmp <> "" Then
            MessageBox.Show("-------------------" & vbNewLine & strTmp & "-------------------" & vbNewLine & myDictionary("Fields above are missing or incorrect"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            ' Items hold the values 0 to 60 built by InitForm, shown next to the seconds label.
            intBirim = CType(cmb_MinimumSure.SelectedItem, clsItemData).ItemData
            ' Index 0 is the default entry, whose value is the text NULL, so only later entries
            ' carry a real tariff key.
            If cmb_Telekom.SelectedIndex > 0 Then
                strTelekom = CType(cmb_Telekom.SelectedItem, clsItemData).ItemData
            Else
                strTelekom = "NULL"
            End If
            If cmb_Tip.SelectedIndex >= 0 Then
                intTip = CType(cmb_Tip.SelectedItem, clsItemData).ItemData
            Else
                intTip = 0
            End If
            ' Billing is stored as 0 for by-duration and 1 otherwise, the same mapping InitForm
            ' reads back.
            If rad_SureyeGore.Checked Then
                intRadio = 0
            Else
                intRadio = 1
            End If
            ' ODBC binds ? placeholders by position, so parameters must be added in the order
            ' name, description, number, tariff key; the numeric fields are joined into the text.
            cmdHatlar = New OdbcCommand("UPDATE tnk_main SET tnk_trunk = ?, tnk_name = ?, tnk_phonenumber = ?, tnk_minduration = " & intBirim & ", tnk_typeid = " & intTip & ", tariff_key = ?, billing_type = " & intRadio & " WHERE id = " & intTrunkID, oc1)
            cmdHatlar.Parameters.Add(New OdbcParameter("@tnk_trunk", Trim(txt_Hat.Text)))
            cmdHatlar.Parameters.Add(New OdbcParameter("@tnk_name", Trim(txt_Tanim.Text)))
            cmdHatlar.Parameters.Add(New OdbcParameter("@tnk_phonenumber", Trim(txt_Numara.Text)))
            ' The NULL text marker becomes a database null rather than the literal string.
            If strTelekom <> "NULL" Then
                cmdHatlar.Parameters.Add(New OdbcParameter("@tariff_key", strTelekom))
            Else
                cmdHatlar.Parameters.Add(New OdbcParameter("@tariff_key", DBNull.Value))
            End If
            Try
                cmdHatlar.ExecuteNonQuery()
                ' Updated only after success, so the next save's duplicate check excludes the name
                ' just written.
                strPreviousTrunk = Trim(txt_Hat.Text)
            Catch myException As Exception
                ErrorHandler(myException, "frm_HatDuzenleme->btn_Kaydet_Click")
                MessageBox.Show(myDictionary("An Error Occured While Updating A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & myException.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            ' Reloading before InitForm makes the form show the stored row; the First* fields keep
            ' their old values, so Closed detects the change.
            InitDataSet_Hatlar()
            MessageBox.Show(myDictionary("Changes are successfully saved"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            InitForm()
        End If
    End Sub

    ''' <summary>
    ''' Rereads the row from the dataset, discarding unsaved edits.
    ''' </summary>
    Private Sub btn_Temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Temizle.Click
        InitForm()
    End Sub

    ''' <summary>
    ''' Rebuilds every list from scratch on each call, so it can run on load, after a save, and for
    ''' undo.
    ''' </summary>
    Private Sub InitForm()
        Dim dtvHatlar As New DataView(dtsHatlar.Tables(0))
        Dim i As Integer
        Dim cmdTmp1 As OdbcCommand
        Dim dtrTmp1 As OdbcDataReader
        Dim clOperatorKey As New Collection
        Dim clOperatorName As New Collection

        intTrunkID = Me.Tag

        dtvHatlar.Sort = "id"
        Dim intRow As Integer = dtvHatlar.Find(intTrunkID)

        txt_Hat.Text = dtvHatlar(intRow)("tnk_trunk")
        txt_Tanim.Text = dtvHatlar(intRow)("tnk_name")
        txt_Numara.Text = dtvHatlar(intRow)("tnk_phonenumber")
        Dim intBillingType As Integer = dtvHatlar(intRow)("billing_type")
        strTrunk = txt_Hat.Text
        strDescription = txt_Tanim.Text
        strNumber = txt_Numara.Text

        With cmb_MinimumSure
            .Items.Clear()
            ' Item i holds value i, so SelectedIndex = i selects the stored duration; a stored
            ' value outside 0 to 60 leaves no selection and intMinimumDuration unchanged.
            For i = 0 To 60
                .Items.Add(New clsItemData(i, i))
                If i = dtvHatlar(intRow)("tnk_minduration") Then
                    intMinimumDuration = i
                    .SelectedIndex = i
                End If
            Next i
        End With

        With cmb_Telekom
            .Items.Clear()
            .Items.Add(New clsItemData(myDictionary("-Default-"), "NULL"))
            ' Operators are read into collections and the reader is closed before the per-operator
            ' tariff queries run on the same connection.
            cmdTmp1 = New OdbcCommand("SELECT * FROM blOperator ORDER BY name", oc2)
            dtrTmp1 = cmdTmp1.ExecuteReader
            Do While dtrTmp1.Read
                clOperatorKey.Add(dtrTmp1("operator_key").ToString)
                clOperatorName.Add(dtrTmp1("name"))
            Loop
            dtrTmp1.Close()

            ' VB Collection indexes start at 1, hence the loop bounds.
            For i = 1 To clOperatorKey.Count
                cmdTmp1 = New OdbcCommand("SELECT * FROM blTariffDescription WHERE operator_key = ? ORDER BY description", oc2)
                cmdTmp1.Parameters.Add(New OdbcParameter("@operator_key", CStr(clOperatorKey(i))))
                dtrTmp1 = cmdTmp1.ExecuteReader
                Do While dtrTmp1.Read
                    ' Text is operator - name, plus the description in parentheses only when it is
                    ' not empty; a null tariff_key gets the NULL marker.
                    .Items.Add(New clsItemData(clOperatorName(i) & " - " & dtrTmp1("name") & IIf(dtrTmp1("description") = "", "", " (" & dtrTmp1("description") & ")"), IIf(IsDBNull(dtrTmp1("tariff_key")), "NULL", dtrTmp1("tariff_key").ToString)))
                    ' A tariff is selected only when both keys are non-null and equal as text;
                    ' strPriceKey is set only then.
                    If Not IsDBNull(dtrTmp1("tariff_key")) And Not IsDBNull(dtvHatlar(intRow)("tariff_key")) Then
                        If dtrTmp1("tariff_key").ToString = dtvHatlar(intRow)("tariff_key").ToString Then
                            strPriceKey = dtrTmp1("tariff_key").ToString
                            .SelectedIndex = .Items.Count - 1
                        End If
                    End If
                Loop
                dtrTmp1.Close()
            Next i
            ' With a null stored key nothing matched above, so the default entry is selected.
            If .SelectedIndex < 0 Then .SelectedIndex = 0
        End With

        ' Any billing_type other than 0 selects by-pulse.
        If intBillingType = 0 Then
            rad_SureyeGore.Checked = True
            rad_KontoreGore.Checked = False
        Else
            rad_SureyeGore.Checked = False
            rad_KontoreGore.Checked = True
        End If
        intBilling = intBillingType

        With cmb_Tip
            .Items.Clear()
            cmdTmp1 = New OdbcCommand("SELECT id, tnk_typename FROM tnk_type", oc1)
            dtrTmp1 = cmdTmp1.ExecuteReader
            Do While dtrTmp1.Read
                .Items.Add(New clsItemData(dtrTmp1("tnk_typename"), dtrTmp1("id")))
                ' The type whose id matches the row's tnk_typeid is selected and recorded in
                ' intTypeID.
                If dtrTmp1("id") = dtvHatlar(intRow)("tnk_typeid") Then
                    intTypeID = dtrTmp1("id")
                    .SelectedIndex = .Items.Count - 1
                End If
            Loop
            dtrTmp1.Close()
        End With

        txt_Hat.Focus()
    End Sub

    ''' <summary>
    ''' Builds the manifest name from the assembly name, with spaces turned into underscores, plus a
    ''' dot and the file name; an assembly My App with pic.jpg gives My_App.pic.jpg.
    ''' </summary>
    Private Function GetResource(ByVal strFileName As String) As IO.Stream
        'Namespace can be included by replacing "Me.GetType.Namespace.Replace(".", "_") & "." & "pic_button.jpg" with strFileName
        Dim thisExe As System.Reflection.Assembly
        thisExe = Me.GetType.Assembly
        strFileName = thisExe.GetName.Name.Replace(" ", "_") & "." & strFileName
        Dim myResourceName As String
        Dim myResources() As String = thisExe.GetManifestResourceNames()
        ' Only an exact name match returns a stream; otherwise Nothing is returned.
        For Each myResourceName In myResources
            If myResourceName = strFileName Then
                Return thisExe.GetManifestResourceStream(myResourceName)
            End If
        Next
        Dim myNothing As IO.Stream
        Return myNothing
    End Function

    ''' <summary>
    ''' Each label gets its translated text followed by a space and colon; the seconds label and
    ''' buttons get the text alone.
    ''' </summary>
    Private Sub SetLanguage()
        'Set frm_HatDuzenleme form language here
        Me.Text = myDictionary("Edit External Line")
        lbl_Hat.Text = myDictionary("Line Name") & " :"
        lbl_Tanim.Text = myDictionary("Description") & " :"
        lbl_Numara.Text = myDictionary("Tel. Number") & " :"
        lbl_Telekom.Text = myDictionary("Tariff") & " :"
        lbl_Ucretlendirme.Text = myDictionary("Billing") & " :"
        lbl_Tip.Text = myDictionary("Type") & " :"
        lbl_MinimumSure.Text = myDictionary("Minimum Duration of Cost Charge") & " :"
        lbl_Sn.Text = myDictionary("sec.")
        btn_Close.Text = myDictionary("Close")
        btn_Temizle.Text = myDictionary("Undo")
        btn_Kaydet.Text = myDictionary("Save")
        rad_SureyeGore.Text = myDictionary("By Duration")
        rad_KontoreGore.Text = myDictionary("By Pulse")
    End Sub
End Class
