''' <summary>
''' Defines an extension: its number and phone type in int_main, and optionally its user in
''' usr_internal.
''' </summary>
Public Class frm_DahiliTanimlama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SetLanguage runs before InitForm, so the combo items InitForm builds take their "-None-" and
    ''' phone-type texts from myDictionary. InitForm reads dtsKullanicilar.Tables(0), so that data
    ''' set has to be loaded before this form opens.
    ''' </summary>
    Private Sub frm_DahiliTanimlama_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLanguage()
        InitForm()
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates the number, rejects one already defined, inserts the extension, links it to the
    ''' chosen user, then resets the form.
    ''' </summary>
    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        Dim strErrorMsg As String = ""
        Dim OdbcCmd As OdbcCommand
        Dim dvDahililer As DataView
        Dim intInternalID As Integer
        ' ItemData is a string that is converted to Integer here. The "-None-" entry carries "0",
        ' so 0 means that no user is chosen. InitForm always selects an item, so SelectedItem is
        ' set once the form has loaded.
        Dim intUserID As Integer = DirectCast(cmb_Kullanici.SelectedItem, clsItemData).ItemData

        ' AlphanumericCheck lets an empty string pass, so only the separate empty test rejects a
        ' blank number. Inner spaces pass the check as well.
        If (AlphanumericCheck(txt_DahiliNo.Text) = False) _
            Or (txt_DahiliNo.Text = "") = True Then
            strErrorMsg = strErrorMsg & myDictionary.Item("Extension Number") & vbNewLine
        End If
        If strErrorMsg <> "" Then
            MessageBox.Show("-------------------" & vbNewLine & strErrorMsg & "-------------------" & vbNewLine & myDictionary.Item("Fields above are missing or incorrect"), myDictionary.Item("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The duplicate test searches the in-memory dtsDahililer, not the database. Find needs
        ' Sort set on "internal" and returns -1 when no row matches. The text is trimmed here as
        ' it is for the insert, so " 201" matches an existing "201".
        dvDahililer = New DataView(dtsDahililer.Tables(0))
        dvDahililer.Sort = "internal"
        If dvDahililer.Find(Trim(txt_DahiliNo.Text)) >= 0 Then
            MessageBox.Show("""" & txt_DahiliNo.Text & """" & " " & myDictionary.Item("Extension already exists"), myDictionary.Item("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        OdbcCmd = New OdbcCommand("INSERT INTO int_main (internal, int_typeid) VALUES (?, ?)", oc1)
        OdbcCmd.Parameters.Add(New OdbcParameter("internal", Trim(txt_DahiliNo.Text)))
        OdbcCmd.Parameters.Add(New OdbcParameter("int_typeid", CInt(DirectCast(cmb_TelefonTipi.SelectedItem, clsItemData).ItemData)))
        Try
            ' On failure the error is logged and shown, and the sub exits before anything is
            ' reloaded, so the form keeps what was typed.
            OdbcCmd.ExecuteNonQuery()
        Catch ex As Exception
            ErrorHandler(ex, "frm_DahiliTanimlama->btn_Kaydet_Click")
            MessageBox.Show(myDictionary.Item("An Error Occured While Inserting A Record") & vbNewLine _
                & vbNewLine & myDictionary.Item("Error Message:") & vbNewLine & ex.Message, myDictionary.Item("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' The new id is read back from the reloaded data set.
        InitDataSet_Dahililer()

        ' The user link is written only when a real user is chosen, because the "-None-" entry
        ' gives 0.
        If intUserID > 0 Then
            dvDahililer = New DataView(dtsDahililer.Tables(0))
            dvDahililer.Sort = "internal"
            ' The reload just above put the new number into dtsDahililer, so Find locates it and
            ' its "id" becomes int_id of the link row.
            intInternalID = dvDahililer(dvDahililer.Find(Trim(txt_DahiliNo.Text))).Item("id")
            OdbcCmd = New OdbcCommand("INSERT INTO usr_internal (usr_id, int_id) VALUES (?, ?)", oc1)
            OdbcCmd.Parameters.Add(New OdbcParameter("usr_id", intUserID))
            OdbcCmd.Parameters.Add(New OdbcParameter("int_id", intInternalID))
            Try
                ' If the link insert fails, the error is shown but the sub goes on. The extension
                ' stays inserted, the data sets are reloaded and the success message still
                ' appears.
                OdbcCmd.ExecuteNonQuery()
            Catch ex As Exception
                ErrorHandler(ex, "frm_DahiliTanimlama->btn_Kaydet_Click")
                MessageBox.Show(myDictionary.Item("An Error Occured While Inserting A Record") & vbNewLine _
                    & vbNewLine & myDictionary.Item("Error Message:") & vbNewLine & ex.Message, myDictionary.Item("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            InitDataSet_KullaniciDahili()
            blnInsertUser = True
        End If

        MessageBox.Show("""" & txt_DahiliNo.Text & """ " & myDictionary.Item("Records are successfully entered"), myDictionary.Item("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' InitForm clears the number and rebuilds both combos. Their SelectedIndex = 0 resets the
        ' user and phone pictures through the change handlers.
        InitForm()
        blnInsertInternal = True
        dvDahililer = Nothing
    End Sub

    Private Sub btn_Temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Temizle.Click
        InitForm()
    End Sub

    ''' <summary>
    ''' This also fires when InitForm selects "-None-". Its id "0" finds no row unless a user has id
    ''' 0, so the placeholder picture stays.
    ''' </summary>
    Private Sub cmb_Kullanici_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Kullanici.SelectedIndexChanged
        Dim dvKullanicilar As New DataView(dtsKullanicilar.Tables(0))
        Dim row As Integer
        dvKullanicilar.Sort = "id"
        row = dvKullanicilar.Find(DirectCast(cmb_Kullanici.SelectedItem, clsItemData).ItemData)
        ' The placeholder is set first, so a user without a picture, or with a missing file, falls
        ' back to it.
        pic_KullaniciResmi.Image = imgKullaniciNopic
        If row <> -1 Then
            ' An empty name gives the picture folder itself, which is no file.
            If System.IO.File.Exists(strPictureFolder & dvKullanicilar(row).Item("usr_picture")) Then
                ' Image.FromFile keeps the file open for as long as the image is in use.
                pic_KullaniciResmi.Image = Image.FromFile(strPictureFolder & dvKullanicilar(row).Item("usr_picture"))
            End If
        End If
        dvKullanicilar = Nothing
    End Sub

    Private Sub cmb_TelefonTipi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_TelefonTipi.SelectedIndexChanged
        ' The type ids 0, 1, 2 are the item indexes.
        pic_DahiliIcon.Image = New Image() {imgDahiliAnalog, imgDahiliDijital, imgDahiliTelsiz}(cmb_TelefonTipi.SelectedIndex)
    End Sub

    Private Sub InitForm()
        Dim dvKullanicilar As New DataView(dtsKullanicilar.Tables(0))
        Dim count As Integer

        txt_DahiliNo.Text = ""
        With cmb_Kullanici
            .Items.Clear()
            .Items.Add(New clsItemData(myDictionary.Item("-None-"), "0"))
            dvKullanicilar.Sort = "usr_name, usr_lastname"
            For count = 0 To dvKullanicilar.Count - 1
                ' Users are listed by first name and then last name. Each item shows "first last"
                ' and carries the user id.
                .Items.Add(New clsItemData(dvKullanicilar(count).Item("usr_name") & " " & dvKullanicilar(count).Item("usr_lastname"), dvKullanicilar(count).Item("id")))
            Next
            .SelectedIndex = 0
        End With

        With cmb_TelefonTipi
            .Items.Clear()
            .Items.Add(New clsItemData(myDictionary.Item("Analogue"), "0"))
            .Items.Add(New clsItemData(myDictionary.Item("Digital"), "1"))
            .Items.Add(New clsItemData(myDictionary.Item("Wireless"), "2"))
            .SelectedIndex = 0
        End With

        txt_DahiliNo.Focus()
        dvKullanicilar = Nothing
    End Sub

    Private Sub SetLanguage()
        Me.Text = myDictionary.Item("Define Extension")
        lbl_Kullanici.Text = myDictionary.Item("User") & " :"
        lbl_TelefonTipi.Text = myDictionary.Item("Phone Type") & " :"
        btn_Close.Text = myDictionary.Item("Close")
        btn_Temizle.Text = myDictionary.Item("Undo")
        btn_Kaydet.Text = myDictionary.Item("Save")
    End Sub

End Class
