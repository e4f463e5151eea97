''' <summary>
''' Defines an external line in tnk_main: its trunk, name, number, tariff, billing type, line type
''' and minimum charged duration.
''' </summary>
Public Class frm_HatTanimlama

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' SetLanguage runs first so that InitForm can fill the "-Default-" tariff text from
    ''' myDictionary.
    ''' </summary>
    Private Sub frm_HatTanimlama_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLanguage()
        InitForm()
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        Dim strTmp As String = ""
        Dim cmdHatlar As OdbcCommand

        ' The count looks in tnk_main itself for the trimmed line name. A count of 1 adds the
        ' duplicate message, which is then listed together with any field errors.
        cmdHatlar = New OdbcCommand("SELECT COUNT(*) FROM tnk_main WHERE tnk_trunk = ?", oc1)
        cmdHatlar.Parameters.Add(New OdbcParameter("@tnk_trunk", Trim(txt_Hat.Text)))
        If cmdHatlar.ExecuteScalar = 1 Then
            strTmp &= myDictionary("External line has been defined before") & vbNewLine
        End If

        ' The line is the key the calls name, so it may not be empty.
        If Not (AlphanumericCheck(txt_Hat.Text) And txt_Hat.Text <> "") Then
            strTmp &= myDictionary("Line") & vbNewLine
        End If

        ' AlphanumericCheck accepts an empty string, so the description and the number may be left
        ' blank. Only the line itself must be filled.
        If Not AlphanumericCheck(txt_Tanim.Text) Then
            strTmp &= myDictionary("Definition") & vbNewLine
        End If

        If Not AlphanumericCheck(txt_Numara.Text) Then
            strTmp &= myDictionary("Number") & vbNewLine
        End If

        If strTmp <> "" Then
            MessageBox.Show("-------------------" & vbNewLine & strTmp & "-------------------" & vbNewLine & myDictionary("Fields above are missing or incorrect"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' ODBC parameters are bound by position, in the order of the ? marks. The "-Default-"
        ' tariff is stored as NULL; 0 is by duration and 1 by pulse.
        cmdHatlar = New OdbcCommand("INSERT INTO tnk_main (tnk_trunk, tnk_name, tnk_phonenumber, tnk_minduration, tnk_typeid, tariff_key, billing_type) VALUES (?, ?, ?, ?, ?, ?, ?)", oc1)
        cmdHatlar.Parameters.Add(New OdbcParameter("@tnk_trunk", Trim(txt_Hat.Text)))
        cmdHatlar.Parameters.Add(New OdbcParameter("@tnk_name", Trim(txt_Tanim.Text)))
        cmdHatlar.Parameters.Add(New OdbcParameter("@tnk_phonenumber", Trim(txt_Numara.Text)))
        ' The minimum charged duration is the chosen number of seconds, from 0 to 60, taken from
        ' the item's ItemData.
        cmdHatlar.Parameters.Add(New OdbcParameter("@tnk_minduration", CInt(CType(cmb_MinimumSure.SelectedItem, clsItemData).ItemData)))
        ' tnk_typeid starts at 0 and is replaced only when cmb_Tip has a selection. InitForm
        ' leaves it unselected when dtsHatTipi has no rows.
        cmdHatlar.Parameters.Add(New OdbcParameter("@tnk_typeid", 0))
        If cmb_Tip.SelectedIndex >= 0 Then cmdHatlar.Parameters("@tnk_typeid").Value = CInt(CType(cmb_Tip.SelectedItem, clsItemData).ItemData)
        ' Index 0 is "-Default-". The "NULL" text in its ItemData is never sent, because any index
        ' above 0 sends that tariff's key and index 0 sends DBNull.
        cmdHatlar.Parameters.Add(New OdbcParameter("@tariff_key", IIf(cmb_Telekom.SelectedIndex > 0, CType(cmb_Telekom.SelectedItem, clsItemData).ItemData, DBNull.Value)))
        cmdHatlar.Parameters.Add(New OdbcParameter("@billing_type", IIf(rad_SureyeGore.Checked, 0, 1)))
        Try
            ' On failure the sub exits before the reload and the reset, so the entered values
            ' remain for another try.
            cmdHatlar.ExecuteNonQuery()
        Catch myException As Exception
            ErrorHandler(myException, "frm_HatTanimlama->btn_Kaydet_Click")
            MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & myException.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' The line list is reloaded before the form is reset. blnInsertTrunk then marks that a
        ' line was added.
        InitDataSet_Hatlar()
        MessageBox.Show("""" & txt_Hat.Text & """ " & myDictionary("Records are successfully entered"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        InitForm()
        blnInsertTrunk = True
    End Sub

    Private Sub btn_Temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Temizle.Click
        InitForm()
    End Sub

    ''' <summary>
    ''' The tariff list is read through oc2 every time the form opens or is reset, so oc2 must be
    ''' open. Only tariffs joined to an existing operator appear.
    ''' </summary>
    Private Sub InitForm()
        Dim i As Integer
        Dim cmdTmp1 As OdbcCommand
        Dim dtrTmp1 As OdbcDataReader

        txt_Hat.Text = ""
        txt_Tanim.Text = ""
        txt_Numara.Text = ""

        With cmb_MinimumSure
            .Items.Clear()
            For i = 0 To 60
                ' Both the shown text and the ItemData are the number itself, so item i stands for
                ' i seconds.
                .Items.Add(New clsItemData(i, i))
            Next i
            .SelectedIndex = 0
        End With

        ' Each tariff shows as "operator - tariff", with " (description)" when it has one.
        With cmb_Telekom
            .Items.Clear()
            .Items.Add(New clsItemData(myDictionary("-Default-"), "NULL"))
            cmdTmp1 = New OdbcCommand("SELECT blOperator.name AS operator_name, blTariffDescription.name, blTariffDescription.description, blTariffDescription.tariff_key FROM blOperator INNER JOIN blTariffDescription ON blOperator.operator_key = blTariffDescription.operator_key ORDER BY blOperator.name, blTariffDescription.description", oc2)
            dtrTmp1 = cmdTmp1.ExecuteReader
            Do While dtrTmp1.Read
                .Items.Add(New clsItemData(dtrTmp1("operator_name") & " - " & dtrTmp1("name") & IIf(dtrTmp1("description") = "", "", " (" & dtrTmp1("description") & ")"), dtrTmp1("tariff_key").ToString))
            Loop
            ' The reader is closed before any other command uses oc2.
            dtrTmp1.Close()
            .SelectedIndex = 0
        End With

        ' By Duration is the default, which stores billing_type 0.
        rad_SureyeGore.Checked = True

        With cmb_Tip
            .Items.Clear()
            For i = 0 To dtsHatTipi.Tables(0).Rows.Count - 1
                .Items.Add(New clsItemData(dtsHatTipi.Tables(0).Rows(i)("tnk_typename"), dtsHatTipi.Tables(0).Rows(i)("id")))
            Next i
            ' SelectedIndex is set only when types exist. An empty list keeps -1, and Save then
            ' falls back to type 0.
            If .Items.Count > 0 Then .SelectedIndex = 0
        End With

        txt_Hat.Focus()
    End Sub

    Private Sub SetLanguage()
        Me.Text = myDictionary("Define External Line")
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
