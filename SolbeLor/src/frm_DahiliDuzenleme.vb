' Edits one extension, chosen by the id in the form's Tag, with its number, phone type and
' assigned user. The values come from the shared data sets dtsDahililer, dtsKullaniciDahili and
' dtsKullanicilar. Saving writes int_main and then inserts, updates or deletes the usr_internal
' link, and reloads both data sets after the writes. Load snapshots the values InitForm read, and
' Closed rereads the data sets and compares them with that snapshot to decide whether to set
' blnUpdateInternal. Undo reruns InitForm, so it restores the last saved values rather than those
' at load.
Imports Microsoft.Data.Odbc
Public Class frm_DahiliDuzenleme
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Current values of the edited extension, filled by InitForm. strInternal is also reset after
    ''' a successful int_main write, so the duplicate check keeps accepting the extension's own
    ''' number.
    ''' </summary>
    Dim strInternal As String = ""
    ''' <summary>
    ''' Taken from Me.Tag in InitForm; it is the key for every WHERE clause and for the id and
    ''' int_id lookups.
    ''' </summary>
    Dim intInternalID As Int32 = 0
    Dim intInternalTypeID As Int32 = 0
    Dim intUserID As Int32 = 0

    ''' <summary>
    ''' Snapshot taken once in Load. Closed compares it with the data sets, not the controls, so
    ''' edits that were never saved do not count as changes.
    ''' </summary>
    Dim strFirstInternal As String = ""
    Dim intFirstInternalTypeID As Int32 = 0
    Dim intFirstUserID As Int32 = 0

    Private Sub frm_DahiliDuzenleme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLanguage()
        InitForm()

        ' Must follow InitForm, which is what fills strInternal, intInternalTypeID and intUserID
        ' from the data sets.
        strFirstInternal = strInternal
        intFirstInternalTypeID = intInternalTypeID
        intFirstUserID = intUserID
    End Sub

    ''' <summary>
    ''' Rereads number and type by id, and the user link by int_id. A missing link counts as user 0,
    ''' matching InitForm's default. Example: loaded with user 5, then saved with -None-, so the
    ''' link row is deleted, Find returns -1, userID is 0, 5 &lt;&gt; 0 and the flag is set.
    ''' </summary>
    Private Sub frm_DahiliDuzenleme_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Closed
        Dim dv As New DataView(dtsDahililer.Tables(0))
        Dim dvKullanicidahili As New DataView(dtsKullaniciDahili.Tables(0))
        Dim internalName As String
        Dim internalTypeID As Integer
        Dim userID As Integer
        Dim row As Integer
        dv.Sort = "id"
        internalName = dv(dv.Find(intInternalID)).Item("internal")
        internalTypeID = dv(dv.Find(intInternalID)).Item("int_typeid")
        dvKullanicidahili.Sort = "int_id"
        row = dvKullanicidahili.Find(intInternalID)
        If row = -1 Then
            userID = 0
        Else
            userID = dvKullanicidahili(row).Item("usr_id")
        End If
        ' The trailing "= True" binds only to the last comparison and leaves its Boolean value
        ' unchanged. The flag is only ever set here, never cleared.
        If (strFirstInternal <> internalName) _
            Or (intFirstInternalTypeID <> internalTypeID) _
            Or (intFirstUserID <> userID) = True Then
            blnUpdateInternal = True
        End If
        dv = Nothing
        dvKullanicidahili = Nothing
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Validates the number, rejects a duplicate, updates int_main, then sets the user link to
    ''' match the user combo. Any failed statement jumps to EXITSUB, which skips the remaining
    ''' writes, the second reload and the success message.
    ''' </summary>
    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        Dim strErrorMsg As String = ""
        Dim OdbcCmd As OdbcCommand
        Dim dvDahililer As DataView
        Dim NewInternalTypeId As Integer
        Dim NewUserId As Integer
        Dim dvKullaniciDahili As New DataView(dtsKullaniciDahili.Tables(0))
        ' An empty number is reported even when AlphanumericCheck passes it. Both failures add the
        ' same single line to the message.
        If (AlphanumericCheck(txt_DahiliNo.Text) = False) _
            Or (txt_DahiliNo.Text = "") = True Then
            strErrorMsg = strErrorMsg & myDictionary.Item("Extension Number") & vbNewLine
        End If
        If strErrorMsg <> "" Then
            MessageBox.Show("-------------------" & vbNewLine & strErrorMsg & "-------------------" & vbNewLine & myDictionary.Item("Fields above are missing or incorrect"), myDictionary.Item("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else
            dvDahililer = New DataView(dtsDahililer.Tables(0))
            dvDahililer.Sort = "internal"      'iç numara sıralamasına göre
            ' Rejects a number that already exists, unless it is this extension's own number as
            ' loaded or last saved. Find is an exact match on the sorted internal column.
            If (dvDahililer.Find(txt_DahiliNo.Text) >= 0) _
                And (txt_DahiliNo.Text <> strInternal) = True Then
                MessageBox.Show("""" & txt_DahiliNo.Text & """" & " " & myDictionary.Item("Extension already exists"), myDictionary.Item("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                'get new internaly typeid and usertid
                NewInternalTypeId = DirectCast(cmb_TelefonTipi.SelectedItem, clsItemData).ItemData
                NewUserId = DirectCast(cmb_Kullanici.SelectedItem, clsItemData).ItemData

                'update int_main
                OdbcCmd = New OdbcCommand("UPDATE int_main SET internal = ?" _
                        & ", int_typeid = " & NewInternalTypeId _
                        & " WHERE id = " _
                        & intInternalID, oc1)
                OdbcCmd.Parameters.Add(New OdbcParameter("internal", Trim(txt_DahiliNo.Text)))
                Try
                    OdbcCmd.ExecuteNonQuery()
                Catch ex As Exception
                    ErrorHandler(ex, "frm_DahiliDuzenleme->btn_Kaydet_Click")
                    MessageBox.Show(myDictionary.Item("An Error Occured While Inserting A Record") & vbNewLine _
                        & vbNewLine & myDictionary.Item("Error Message:") & vbNewLine & ex.Message, myDictionary.Item("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    GoTo EXITSUB
                End Try

                'update init dtsDahililer to reflect changes
                InitDataSet_Dahililer()
                ' Set only after int_main succeeded, so a repeat Save of the same number passes
                ' the duplicate check.
                strInternal = Trim(txt_DahiliNo.Text)

                'update  usr_internal
                If NewUserId > 0 Then
                    dvDahililer = New DataView(dtsDahililer.Tables(0))
                    dvDahililer.Sort = "internal"      'iç numara sıralamasına göre
                    ' The row is found by its new number in the reloaded data set. This id only
                    ' decides between insert and update; both statements key on intInternalID.
                    Dim dahiliID As Integer = dvDahililer(dvDahililer.Find(txt_DahiliNo.Text)).Item("id")
                    dvKullaniciDahili.Sort = "int_id"
                    If dvKullaniciDahili.Find(dahiliID) = -1 Then
                        'insert new record
                        OdbcCmd = New OdbcCommand("INSERT INTO usr_internal (usr_id, int_id) VALUES (" & NewUserId & ", " & intInternalID & ")", oc1)
                        Try
                            OdbcCmd.ExecuteNonQuery()
                        Catch ex As Exception
                            ErrorHandler(ex, "frm_DahiliDuzenleme->btn_Kaydet_Click")
                            MessageBox.Show(myDictionary.Item("An Error Occured While Inserting A Record") & vbNewLine _
                                    & vbNewLine & myDictionary.Item("Error Message:") & vbNewLine & ex.Message, myDictionary.Item("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                            GoTo EXITSUB
                        End Try
                    Else
                        'update existing record
                        OdbcCmd = New OdbcCommand("UPDATE usr_internal SET usr_id = " & NewUserId & " WHERE int_id = " & intInternalID, oc1)
                        Try
                            OdbcCmd.ExecuteNonQuery()
                        Catch ex As Exception
                            ErrorHandler(ex, "frm_DahiliDuzenleme->btn_Kaydet_Click")
                            MessageBox.Show(myDictionary.Item("An Error Occured While Updating A Record") & vbNewLine _
                                        & vbNewLine & myDictionary.Item("Error Message:") & vbNewLine & ex.Message, myDictionary.Item("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                            GoTo EXITSUB
                        End Try
                    End If
                Else
                    'delete any usr_internal record
                    OdbcCmd = New OdbcCommand("DELETE FROM usr_internal WHERE int_id = " & intInternalID, oc1)
                    Try
                        OdbcCmd.ExecuteNonQuery()
                    Catch ex As Exception
                        ErrorHandler(ex, "frm_DahiliDuzenleme->btn_Kaydet_Click")
                        MessageBox.Show(myDictionary.Item("An Error Occured While Deleting A Record") & vbNewLine _
                                    & vbNewLine & myDictionary.Item("Error Message:") & vbNewLine & ex.Message, myDictionary.Item("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                        GoTo EXITSUB
                    End Try
                End If

                'update init dtsKullaniciDahili to reflect changes
                InitDataSet_KullaniciDahili()

                MessageBox.Show(myDictionary.Item("Changes are successfully saved"), myDictionary.Item("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
' Reached by fall-through after success or a duplicate rejection, and by GoTo after a failed
' statement.
EXITSUB:    'yukardaki if thenlerden geleir
            dvDahililer = Nothing
            dvKullaniciDahili = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Reloads the controls from the data sets, which hold the last successful save.
    ''' </summary>
    Private Sub btn_GeriAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GeriAl.Click
        InitForm()
    End Sub

    ''' <summary>
    ''' Also fires when InitForm sets SelectedIndex, so the picture is set there twice.
    ''' </summary>
    Private Sub cmb_Kullanici_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Kullanici.SelectedIndexChanged
        Dim KullaniciCmb As ComboBox = sender
        Dim UserID As Integer = DirectCast(KullaniciCmb.SelectedItem, clsItemData).ItemData
        KullaniciResmiDegistir(UserID)
    End Sub

    Private Sub cmb_TelefonTipi_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_TelefonTipi.SelectedIndexChanged
        Dim InternalTypCmb As ComboBox = sender
        Dim InternalTypeID As Integer = DirectCast(InternalTypCmb.SelectedItem, clsItemData).ItemData
        ' Type ids 0, 1 and 2 map to the three icons; any other id leaves the current icon in
        ' place.
        Select Case InternalTypeID
            Case 0
                pic_DahiliIcon.Image = imgDahiliAnalog
            Case 1
                pic_DahiliIcon.Image = imgDahiliDijital
            Case 2
                pic_DahiliIcon.Image = imgDahiliTelsiz
        End Select
    End Sub

    Private Sub InitForm()
        Dim dvKullanicilar As New DataView(dtsKullanicilar.Tables(0))
        Dim dvKullaniciDahili As New DataView(dtsKullaniciDahili.Tables(0))
        Dim dvDahililer As New DataView(dtsDahililer.Tables(0))
        Dim count As Integer
        Dim selectedindex As Integer = 0

        ' The Tag must hold the extension id before the form loads; it is converted implicitly to
        ' Int32.
        intInternalID = Me.Tag

        'fetch user id
        intUserID = 0
        ' A linear scan over all user links. The last matching row wins, and with no match
        ' intUserID stays 0.
        For count = 0 To dvKullaniciDahili.Count - 1
            ' The last matching row wins. If no row matches, intUserID stays 0.
            If dvKullaniciDahili(count).Item("int_id") = intInternalID Then
                intUserID = dvKullaniciDahili(count).Item("usr_id")
            End If
        Next

        'fetch internal name and type id
        dvDahililer.Sort = "id"
        ' Both Finds run on the same sorted view and return the same row.
        strInternal = dvDahililer(dvDahililer.Find(intInternalID)).Item("internal")
        intInternalTypeID = dvDahililer(dvDahililer.Find(intInternalID)).Item("int_typeid")

        Select Case intInternalTypeID
            Case 0
                pic_DahiliIcon.Image = imgDahiliAnalog
            Case 1
                pic_DahiliIcon.Image = imgDahiliDijital
            Case 2
                pic_DahiliIcon.Image = imgDahiliTelsiz
        End Select
        txt_DahiliNo.Text = strInternal

        'setup Kullanici
        With cmb_Kullanici
            .Items.Clear()
            ' The -None- entry carrying 0 shifts every user down one place. Example: the third
            ' user in name order (count 2) sits at index 3, hence count + 1.
            .Items.Add(New clsItemData(myDictionary.Item("-None-"), "0"))
            dvKullanicilar.Sort = "usr_name, usr_lastname"
            For count = 0 To dvKullanicilar.Count - 1
                .Items.Add(New clsItemData(dvKullanicilar(count).Item("usr_name") & " " & dvKullanicilar(count).Item("usr_lastname"), dvKullanicilar(count).Item("id")))
                ' If no user matches intUserID, selectedindex stays 0, which is -None-.
                If dvKullanicilar(count).Item("id") = intUserID Then selectedindex = count + 1
            Next
            ' Setting SelectedIndex raises SelectedIndexChanged, which already calls
            ' KullaniciResmiDegistir. The next line repeats it with intUserID.
            .SelectedIndex = selectedindex
            KullaniciResmiDegistir(intUserID)
        End With

        'setup phone type combo
        With cmb_TelefonTipi
            .Items.Clear()
            .Items.Add(New clsItemData(myDictionary.Item("Analogue"), "0"))
            .Items.Add(New clsItemData(myDictionary.Item("Digital"), "1"))
            .Items.Add(New clsItemData(myDictionary.Item("Wireless"), "2"))

            ' The index equals the type id only because the items are added in order 0, 1, 2.
            .SelectedIndex = intInternalTypeID
        End With

        txt_DahiliNo.Focus()
        dvKullanicilar = Nothing
        dvKullaniciDahili = Nothing
        dvDahililer = Nothing
    End Sub

    ''' <summary>
    ''' Shows the user's picture from strPictureFolder plus usr_picture. It falls back to
    ''' imgKullaniciNopic when the id has no row, when the file name is empty, or when the file is
    ''' missing. The previous image is captured first and handed to DisposeReplacedPicture once the
    ''' new one is in place.
    ''' </summary>
    Private Sub KullaniciResmiDegistir(ByVal intKullaniciID As Integer)
        Dim dvKullanicilar As New DataView(dtsKullanicilar.Tables(0))
        Dim strImagePath As String
        Dim row As Integer
        Dim imgOld As Image = pic_KullaniciResmi.Image
        dvKullanicilar.Sort = "id"
        row = dvKullanicilar.Find(intKullaniciID)
        If row <> -1 Then
            'Kullanıcı İçin Bir Resim Seçilmişse onu göster
            If dvKullanicilar(row).Item("usr_picture") <> "" Then
                strImagePath = strPictureFolder & dvKullanicilar(row).Item("usr_picture")
                If System.IO.File.Exists(strImagePath) = True Then
                    pic_KullaniciResmi.Image = Image.FromFile(strImagePath)
                Else
                    pic_KullaniciResmi.Image = imgKullaniciNopic
                End If
            Else
                pic_KullaniciResmi.Image = imgKullaniciNopic
            End If
        Else
            pic_KullaniciResmi.Image = imgKullaniciNopic
        End If
        DisposeReplacedPicture(imgOld, pic_KullaniciResmi)
        dvKullanicilar = Nothing
    End Sub

#Region "Lang. File"
    ''' <summary>
    ''' Builds the manifest name as the assembly name with spaces turned into underscores, a dot,
    ''' then strFileName. Example: "My App" and "lang.xml" give "My_App.lang.xml". Only an exact
    ''' match returns a stream; otherwise the function ends and returns Nothing.
    ''' </summary>
    Private Function GetResource(ByVal strFileName As String) As System.IO.Stream
        Dim strResource As String
        Dim asm As System.Reflection.Assembly = Me.GetType().Assembly
        strFileName = asm.GetName().Name.Replace(" ", "_") & "." & strFileName
        For Each strResource In asm.GetManifestResourceNames()
            If strResource = strFileName Then
                Return asm.GetManifestResourceStream(strResource)
            End If
        Next
    End Function

    ''' <summary>
    ''' Sets only the window title, labels and button captions from myDictionary. The combo texts
    ''' are translated in InitForm.
    ''' </summary>
    Private Sub SetLanguage()
        Me.Text = myDictionary.Item("Edit Extension")
        lbl_Kullanici.Text = myDictionary.Item("User") & " :"
        lbl_TelefonTipi.Text = myDictionary.Item("Phone Type") & " :"
        btn_Close.Text = myDictionary.Item("Close")
        btn_GeriAl.Text = myDictionary.Item("Undo")
        btn_Kaydet.Text = myDictionary.Item("Save")
    End Sub

#End Region


End Class
