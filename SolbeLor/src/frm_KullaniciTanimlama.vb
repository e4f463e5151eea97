' A form for defining a new user: it collects a first and last name, an email, an optional
' picture, any number of extensions and account codes not yet linked to a user, and one
' department, then stores them as rows through oc1. On load, SetLanguage sets every visible
' caption and InitForm fills the lists; InitForm also runs again after a successful save and on
' Undo. Saving validates the fields, copies the picture into strPictureFolder when needed, and
' inserts the usr_main row. It then reloads dtsKullanicilar to read back the new user's id, which
' keys the link rows in usr_internal, usr_accountcode and usr_department. Clicking the picture box
' loads an image through LoadPictureFile, and the delete link puts back imgKullaniciNopic.
Imports Microsoft.Data.Odbc
Imports System.IO

Public Class frm_KullaniciTanimlama
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

#Region " Close "
    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        '-----------------------------------------------------------------------
        ' Close Button
        '   *close this window
        '-----------------------------------------------------------------------

        Me.Close()

    End Sub
#End Region

#Region " Save "
    ''' <summary>
    ''' Runs in a fixed order: validation, picture copy, user insert, id lookup, then link inserts.
    ''' Every failure ends the method with Exit Sub. Nothing is written before validation passes. A
    ''' failure after the usr_main insert leaves the rows already inserted in place, and the form is
    ''' not reset.
    ''' </summary>
    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        '-----------------------------------------------------------------------
        ' Save Button
        '   *necessary checks first
        '   *save all data related to this user
        '-----------------------------------------------------------------------

        Dim i, QuestionId As Integer
        ' These hold the ItemData of the chosen list entries, converted with CInt. The ids come
        ' from the strings InitForm stored in each clsItemData.
        Dim dim_internal, dim_accountcode, dim_department As Integer
        Dim strError, strPFrom, strPicture, strTo As String
        Dim OdbcCommand As OdbcCommand
        Dim mydv As DataView

        '-----------------------------------------------------------------------
        ' necessary checks
        '-----------------------------------------------------------------------

        ' check validity of name field [first name]
        strError = ""
        ' Only the first name must be non-empty. The last name only goes through
        ' AlphanumericCheck, and the email is checked only when something was typed. Each failing
        ' field adds its translated label on its own line.
        If Not (AlphanumericCheck(txt_Isim.Text) And txt_Isim.Text <> "") Then strError &= myDictionary("First Name") & ControlChars.NewLine

        ' check validity of name field [last name]
        If Not AlphanumericCheck(txt_Soyad.Text) Then strError &= myDictionary("Last Name") & ControlChars.NewLine

        ' check validity of email field
        If txt_Email.Text <> "" And Not EmailCheck(txt_Email.Text) Then strError &= myDictionary("E-Mail") & ControlChars.NewLine

        ' All failed fields are shown together in one warning, framed by dashed lines, so the user
        ' can correct everything at once.
        If strError <> "" Then

            MessageBox.Show("-------------------" & ControlChars.NewLine & _
                strError & "-------------------" & ControlChars.NewLine & _
                myDictionary("Fields above are missing or incorrect"), _
                myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub

        End If

        '-----------------------------------------------------------------------
        ' save a new user with this name
        '-----------------------------------------------------------------------

        ' save user picture [if necessary]
        If ofd_Resim.FileName <> "" Then

            ' Splits the chosen path into folder and file name. For "C:\pics\a.jpg" this gives
            ' strPFrom "C:\pics\" and strTo "a.jpg". strPictureFolder must end with the separator
            ' both for this comparison and for the save path below.
            strPFrom = ofd_Resim.FileName.Substring(0, ofd_Resim.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar)) & IO.Path.DirectorySeparatorChar
            ' strTo is the bare file name. It is both the name written into strPictureFolder and
            ' the value stored in usr_picture.
            strTo = ofd_Resim.FileName.Substring(ofd_Resim.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)

            ' aynı dizinse sorma kaydet
            If strPFrom.ToLower <> strPictureFolder.ToLower Then

                ' Reached only when the picture comes from another folder. A picture chosen from
                ' strPictureFolder itself is not copied, but its name is still stored.
                If File.Exists(strPictureFolder & strTo) Then

                    ' dosya aynı isimde varsa
                    If MessageBox.Show("""" & strTo & """" & ControlChars.NewLine & _
                        myDictionary("Are you sure to overwrite this file?"), _
                        myDictionary("Warning!"), MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then

                        ' Answering No cancels the whole save. Nothing has been written to disk or
                        ' the database yet, so the user can pick another file and press Save
                        ' again.
                        MessageBox.Show(myDictionary("Please choose a different file or use the application's picture folder"), _
                            myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub

                    End If

                End If

                ' yoksa veya aynı isimdeyse üstüne yaz kaydet
                pic_KullaniciResmi.Image.Save(strPictureFolder & strTo)

            End If

            ' Only the file name is stored, not the folder. Reading the picture back therefore
            ' requires joining it with strPictureFolder.
            strPicture = strTo

        Else
            ' An empty FileName means no picture was chosen, or it was removed with the delete
            ' link, so usr_picture is saved as an empty string.
            strPicture = ""
        End If

        ' The ? placeholders are bound by position in ODBC, so the four Parameters.Add calls below
        ' must stay in the same order as the column list.
        OdbcCommand = New OdbcCommand( _
        "INSERT INTO usr_main (usr_name, usr_lastname, usr_email, usr_picture) VALUES (?, ?, ?, ?)", _
        oc1)
        ' Values are trimmed only here. Validation and the final success message use the untrimmed
        ' text.
        OdbcCommand.Parameters.Add(New OdbcParameter("usr_name", Trim(txt_Isim.Text)))
        OdbcCommand.Parameters.Add(New OdbcParameter("usr_lastname", Trim(txt_Soyad.Text)))
        OdbcCommand.Parameters.Add(New OdbcParameter("usr_email", Trim(txt_Email.Text)))
        OdbcCommand.Parameters.Add(New OdbcParameter("usr_picture", strPicture))

        Try
            OdbcCommand.ExecuteNonQuery()
        Catch ex As Exception
            ' On failure the method stops before any link rows, data set reloads or flag changes.
            ErrorHandler(ex, "frm_KullaniciTanimlama->btn_Kaydet_Click")
            MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & ControlChars.NewLine & ControlChars.NewLine & _
                myDictionary("Error Message:") & ControlChars.NewLine & ex.Message, _
                myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' new user
        InitDataSet_Kullanicilar()

        ' The new user's id is not returned by the insert. Instead dtsKullanicilar is reloaded and
        ' the row with the largest id is taken. For example, with ids 3, 7 and 12 the view sorted
        ' "id DESC" puts 12 at index 0.
        mydv = New DataView(dtsKullanicilar.Tables(0))
        mydv.Sort = "id DESC"

        ' This depends on the newly inserted row having the highest id in usr_main.
        QuestionId = mydv.Item(0)("id")

        '-----------------------------------------------------------------------
        ' save internal extensions with this question
        '-----------------------------------------------------------------------
        If clb_Dahililer.CheckedItems.Count > 0 Then

            '-----------------------------------------------------------------------
            ' secilen DAHILILER sorgunun altina eklenir
            '-----------------------------------------------------------------------
            For i = 0 To clb_Dahililer.CheckedItems.Count - 1

                ' eklenilecek dahililerin idsi
                dim_internal = CInt(CType(clb_Dahililer.CheckedItems(i), clsItemData).ItemData)

                ' db ye eklemek
                OdbcCommand = New OdbcCommand( _
                "INSERT INTO usr_internal (usr_id, int_id) VALUES (" & QuestionId & ", " & _
                dim_internal & ")", _
                oc1)

                ' A failing insert ends the loop and the method. Extensions inserted before it
                ' stay linked, and InitDataSet_KullaniciDahili is not called.
                Try
                    OdbcCommand.ExecuteNonQuery()
                Catch ex As Exception
                    ErrorHandler(ex, "frm_KullaniciTanimlama->btn_Kaydet_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & ControlChars.NewLine & ControlChars.NewLine & _
                        myDictionary("Error Message:") & ControlChars.NewLine & ex.Message, _
                        myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try

            Next

            ' dahililer
            InitDataSet_KullaniciDahili()

        End If

        '-----------------------------------------------------------------------
        ' save accountcode with this question
        '-----------------------------------------------------------------------
        If clb_Accountcodes.CheckedItems.Count > 0 Then

            '-----------------------------------------------------------------------
            ' secilen ACCOUNTCODELARi sorgunun altina eklenir
            '-----------------------------------------------------------------------
            For i = 0 To clb_Accountcodes.CheckedItems.Count - 1

                ' eklenilecek account_codelarin idsi
                dim_accountcode = CInt(CType(clb_Accountcodes.CheckedItems(i), clsItemData).ItemData)

                ' db ye eklemek
                OdbcCommand = New OdbcCommand( _
                "INSERT INTO usr_accountcode (usr_id, acc_id) VALUES (" & QuestionId & ", " & _
                dim_accountcode & ")", _
                oc1)

                ' Same pattern as the extensions: links are inserted one per checked item, and the
                ' account code data set is refreshed only after all of them succeed.
                Try
                    OdbcCommand.ExecuteNonQuery()
                Catch ex As Exception
                    ErrorHandler(ex, "frm_KullaniciTanimlama->btn_Kaydet_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & ControlChars.NewLine & ControlChars.NewLine & _
                        myDictionary("Error Message:") & ControlChars.NewLine & ex.Message, _
                        myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try

            Next

            ' accountcodelar
            InitDataSet_KullaniciAccountCode()

        End If

        '-----------------------------------------------------------------------
        ' save department with this question
        '-----------------------------------------------------------------------
        dim_department = CInt(CType(cmb_Departman.Items(cmb_Departman.SelectedIndex), clsItemData).ItemData)

        ' varsa none secilmis olabilir. o zaman kaydetmeye gerek yok.
        If dim_department > 0 Then

            ' db ye eklemek
            OdbcCommand = New OdbcCommand( _
            "INSERT INTO usr_department (usr_id, dep_id) VALUES (" & QuestionId & ", " & _
            dim_department & ")", _
            oc1)

            ' Reached only for a real department. The "-None-" entry that InitForm puts at index 0
            ' carries ItemData "0", so choosing it writes no usr_department row.
            Try
                OdbcCommand.ExecuteNonQuery()
            Catch ex As Exception
                ErrorHandler(ex, "frm_KullaniciTanimlama->btn_Kaydet_Click")
                MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & ControlChars.NewLine & ControlChars.NewLine & _
                    myDictionary("Error Message:") & ControlChars.NewLine & ex.Message, _
                    myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' departmanlar
            InitDataSet_KullaniciDepartman()

        End If

        ' The confirmation shows the names as typed, before trimming.
        MessageBox.Show("""" & txt_Isim.Text & " " & txt_Soyad.Text & """ " & _
        myDictionary("User successfully saved"), _
        myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)

        ' clear
        InitForm()

        ' durum bildirimi
        blnInsertUser = True
        ' These flags are set only when every step above has succeeded. Any earlier Exit Sub
        ' leaves them unchanged.
        blnInsertInternal = True
        blnInsertAccountCode = True
        blnInsertDepartment = True

        mydv = Nothing

    End Sub

#End Region

#Region " Undo "
    ''' <summary>
    ''' Undo touches no data. It only reloads the lists and clears the fields, the picture and the
    ''' chosen file name.
    ''' </summary>
    Private Sub btn_Temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Temizle.Click

        InitForm()

    End Sub
#End Region

#Region " Picture Delete "
    Private Sub llb_DeletePicture_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_DeletePicture.LinkClicked

        ' Clearing FileName is what makes Save store an empty picture name. Resetting the image
        ' alone would not be enough.
        pic_KullaniciResmi.Image = imgKullaniciNopic
        ofd_Resim.FileName = ""

    End Sub
#End Region

#Region " Picture Select "
    Private Sub pic_KullaniciResmi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_KullaniciResmi.Click

        Dim imgSelected As Image

        If ofd_Resim.ShowDialog(Me) = DialogResult.OK Then

            Try
                ' LoadPictureFile reads the chosen file. On an error the displayed picture is left
                ' as it was.
                imgSelected = LoadPictureFile(ofd_Resim.FileName)
            Catch ex As Exception
                ErrorHandler(ex, "frm_KullaniciTanimlama->pic_KullaniciResmi_Click")
                MessageBox.Show(myDictionary("An Error Occured While Loading The Picture") & ControlChars.NewLine & ControlChars.NewLine & _
                    myDictionary("Error Message:") & ControlChars.NewLine & ex.Message, _
                    myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try

            ' Save later writes this in-memory image to strPictureFolder, not a byte copy of the
            ' original file.
            pic_KullaniciResmi.Image = imgSelected

        End If

    End Sub
#End Region

#Region " InitForm "
    ''' <summary>
    ''' Resets every input and rebuilds all three lists. Running it after a save drops the
    ''' extensions and account codes just linked, because the queries below list only unlinked ones.
    ''' </summary>
    Private Sub InitForm()

        Dim mydv As New DataView(dtsDepartmanlar.Tables(0))
        Dim i As Integer
        Dim OdbcCommand As OdbcCommand
        Dim OdbcDataReader As OdbcDataReader

        pic_KullaniciResmi.Image = imgKullaniciNopic
        ofd_Resim.FileName = ""
        txt_Isim.Text = ""
        txt_Soyad.Text = ""
        txt_Email.Text = ""

        ' dahililer
        With clb_Dahililer

            .Items.Clear()

            ' The LEFT JOIN with "IS NULL" keeps only extensions that have no usr_internal row.
            ' For example, if int_main has ids 1, 2 and 3 and usr_internal holds int_id 2, the
            ' list shows 1 and 3. As a result, this form can link each extension to at most one
            ' user.
            OdbcCommand = New OdbcCommand("SELECT int_main.id, int_main.internal FROM int_main LEFT JOIN usr_internal ON int_main.id = usr_internal.int_id WHERE usr_internal.int_id IS NULL ORDER BY int_main.internal", oc1)
            OdbcDataReader = OdbcCommand.ExecuteReader()
            While OdbcDataReader.Read()
                ' Each item keeps the display text and the id as a string. Save converts the id
                ' back with CInt.
                .Items.Add(New clsItemData(CStr(OdbcDataReader.Item("internal")), CStr(OdbcDataReader.Item("id"))))
            End While

            ' The reader is closed before the next command runs on oc1.
            OdbcDataReader.Close()

        End With

        ' accountcodelar
        With clb_Accountcodes

            .Items.Clear()

            ' Same filtering as the extensions: only account codes with no usr_accountcode row are
            ' offered, ordered by the code itself.
            OdbcCommand = New OdbcCommand("SELECT acc_main.id, acc_main.accountcode FROM acc_main LEFT JOIN usr_accountcode ON acc_main.id = usr_accountcode.acc_id WHERE usr_accountcode.acc_id IS NULL ORDER BY acc_main.accountcode", oc1)
            OdbcDataReader = OdbcCommand.ExecuteReader()
            While OdbcDataReader.Read()
                .Items.Add(New clsItemData(CStr(OdbcDataReader.Item("accountcode")), CStr(OdbcDataReader.Item("id"))))
            End While

            OdbcDataReader.Close()

        End With

        ' departmanlar
        With cmb_Departman

            .Items.Clear()

            ' hicbirseyi secilmemis ise none atanir
            .Items.Add(New clsItemData(CStr(myDictionary("-None-")), "0"))

            ' Departments come from the in-memory dtsDepartmanlar, sorted by name, and are not
            ' filtered. Any department can therefore be given to many users.
            mydv.Sort = "department"

            ' bir bir eklenir
            For i = 0 To mydv.Count - 1
                .Items.Add(New clsItemData(CStr(mydv.Item(i)("department")), CStr(mydv.Item(i)("id"))))
            Next

        End With

        cmb_Departman.SelectedIndex = 0

        txt_Isim.Focus()

        mydv = Nothing

    End Sub
#End Region

#Region " GetResource "
    ''' <summary>
    ''' Builds the manifest resource name from the assembly name, with spaces replaced by
    ''' underscores, plus the file name. For example, assembly "My App" and file "logo.png" give
    ''' "My_App.logo.png". If no resource matches, the function returns Nothing.
    ''' </summary>
    Private Function GetResource(ByVal strFileName As String) As Stream
        '-----------------------------------------------------------------------
        ' get a resource listed under solution directory > resources
        '   *use get manifestresourcestream to extract them from the assembly
        '-----------------------------------------------------------------------

        ' do this due to deployment path structure

        ' get assembly
        Dim myAssembly As System.Reflection.Assembly = Me.GetType().Assembly
        ' build the resource name
        strFileName = myAssembly.GetName.Name.Replace(" ", "_") & "." & strFileName
        ' find the filename
        For Each strItemName As String In myAssembly.GetManifestResourceNames()
            ' The comparison is exact and case-sensitive, so the file name must match the embedded
            ' resource's casing.
            If (strItemName = strFileName) Then
                ' get the resource stream
                GetResource = myAssembly.GetManifestResourceStream(strItemName)
                Exit For
            End If
        Next

    End Function
#End Region

#Region " SetLanguage "
    ''' <summary>
    ''' Every caption goes through myDictionary, and the label captions get " :" appended. Load
    ''' calls this before InitForm.
    ''' </summary>
    Private Sub SetLanguage()

        ' set form titles, labels, etc
        Me.Text = myDictionary("Define User")
        lbl_Isim.Text = myDictionary("First Name") & " :"
        lbl_Soyad.Text = myDictionary("Last Name") & " :"
        lbl_Email.Text = myDictionary("E-Mail") & " :"
        lbl_Dahililer.Text = myDictionary("Extensions") & " :"
        lbl_AccountCodelar.Text = myDictionary("Account Codes") & " :"
        lbl_Departman.Text = myDictionary("Department") & " :"
        lbl_ResimSecim.Text = myDictionary("Browse a picture")
        llb_DeletePicture.Text = myDictionary("Delete Picture")
        btn_Close.Text = myDictionary("Close")
        btn_Temizle.Text = myDictionary("Undo")
        btn_Kaydet.Text = myDictionary("Save")

        ' The filter holds two "description|pattern" pairs. The first pair, the picture types, is
        ' the default selection in the dialog.
        ofd_Resim.Filter = myDictionary("Picture Files") & " (*.bmp;*.jpg;*.gif)|*.bmp;*.jpg;*.gif|" & myDictionary("All Files") & " (*.*)|*.*"
        ofd_Resim.Title = myDictionary("Select a Picture")

    End Sub
#End Region

#Region " Form Load "
    ''' <summary>
    ''' Captions are set first, then InitForm loads the lists and clears the fields.
    ''' </summary>
    Private Sub frm_KullaniciTanimla_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        SetLanguage()

        InitForm()

    End Sub
#End Region

End Class
