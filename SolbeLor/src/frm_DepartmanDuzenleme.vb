' Edits one department, the one whose id is in the form's Tag: its name, its picture and which
' users belong to it. Load runs SetLanguage and InitForm, then keeps a snapshot of the name,
' picture and member ids. Save checks the name, copies a newly chosen picture into the
' application's picture folder, updates dep_main and rebuilds the usr_department rows from the
' checked users. It then reloads the shared datasets and the form. When the form closes, the
' reloaded data is compared with the snapshot, and blnUpdateDepartment is set if anything changed.
Imports Odbc = System.Data.Odbc

Public Class frm_DepartmanDuzenleme
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Dim strDepartment As String = ""
    Dim intDepartmentID As Integer = 0
    ''' <summary>
    ''' Full path of the picture on display, which is folder plus stored name as built in
    ''' DepartmanResmiDegistir, or "" when the placeholder is shown.
    ''' </summary>
    Dim strDepartmentPicture As String = ""
    Dim strDepartmentName As String = ""
    ''' <summary>
    ''' Ids of the users who belong to the department, in dataset order, filled by InitForm; stays
    ''' Nothing when the department has no members.
    ''' </summary>
    Dim intDepartmentUserID() As Integer
    ''' <summary>
    ''' Snapshot of the values above, taken once in Load and compared in the Closed handler.
    ''' </summary>
    Dim strFirstDepartmentPicture As String = ""
    Dim strFirstDepartmentName As String = ""
    Dim intFirstDepartmentUserID() As Integer

    ''' <summary>
    ''' InitForm must run before the snapshot lines, because it is what fills strDepartmentName,
    ''' strDepartmentPicture and intDepartmentUserID from the datasets.
    ''' </summary>
    Private Sub frm_DepartmanDuzenleme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        SetLanguage()
        InitForm()


        strFirstDepartmentName = strDepartmentName
        strFirstDepartmentPicture = strDepartmentPicture
        ' Arrays are reference types, so this shares the array. InitForm later makes a new array
        ' with ReDim, which leaves the snapshot holding the ids as they were at load.
        intFirstDepartmentUserID = intDepartmentUserID

    End Sub

    ''' <summary>
    ''' Decides whether blnUpdateDepartment must be raised. It is set when the department row is
    ''' gone, when its stored name differs from the name at load, when the picture path differs, or
    ''' when the set of member ids differs. Each check stops at the first difference.
    ''' </summary>
    Private Sub frm_DepartmanDuzenleme_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim drsDepartmanUsers As Object
        Dim dtvKullanicilar As DataView = New DataView(mdl_InitDataSets.dtsKullanicilar.Tables(0))
        Dim dtvKullaniciDepartman As DataView = New DataView(mdl_InitDataSets.dtsKullaniciDepartman.Tables(0))
        Dim dtvDepartmanlar As DataView = New DataView(mdl_InitDataSets.dtsDepartmanlar.Tables(0))

        dtvDepartmanlar.Sort = "id"
        Dim intDepartmentIndex As Integer = dtvDepartmanlar.Find(intDepartmentID)

        If intDepartmentIndex = -1 Then
            blnUpdateDepartment = True
        Else
            ' The name is read from the dataset, not the text box, so only a saved rename counts.
            If strFirstDepartmentName <> dtvDepartmanlar(intDepartmentIndex).Item("department") Then
                blnUpdateDepartment = True
            ElseIf strFirstDepartmentPicture <> strDepartmentPicture Then
                blnUpdateDepartment = True
            Else
                dtvKullaniciDepartman.Sort = "dep_id"
                ' Find is used only to test that rows exist before FindRows, leaving
                ' drsDepartmanUsers Nothing when the department has no members.
                If dtvKullaniciDepartman.Find(intDepartmentID) <> -1 Then
                    drsDepartmanUsers = dtvKullaniciDepartman.FindRows(intDepartmentID)
                End If
                ' And binds tighter than Or, so this is true when exactly one side has members,
                ' for example members now but none at load.
                If Not drsDepartmanUsers Is Nothing And intFirstDepartmentUserID Is Nothing Or drsDepartmanUsers Is Nothing And Not intFirstDepartmentUserID Is Nothing Then
                    blnUpdateDepartment = True
                Else
                    If Not (drsDepartmanUsers Is Nothing And intFirstDepartmentUserID Is Nothing) Then
                        ' UBound is the count minus one, so unequal bounds mean the member counts
                        ' differ.
                        If UBound(drsDepartmanUsers, 1) <> UBound(intFirstDepartmentUserID, 1) Then
                            blnUpdateDepartment = True
                            Exit Sub
                        End If
                        Dim intDepartmentUserIDCursor As Integer
                        Dim intDepartmentUserIDWorker() As Integer
                        ' Collects the current member ids, sorts both lists and compares them
                        ' position by position, so order does not matter. For example {5, 2} at
                        ' load and {2, 5} now both sort to {2, 5} and raise no flag. The snapshot
                        ' array is sorted in place.
                        ReDim intDepartmentUserIDWorker(UBound(drsDepartmanUsers, 1))
                        For intDepartmentUserIDCursor = 0 To UBound(drsDepartmanUsers, 1)
                            intDepartmentUserIDWorker(intDepartmentUserIDCursor) = CInt(drsDepartmanUsers(intDepartmentUserIDCursor).Item("usr_id"))
                        Next
                        Array.Sort(intDepartmentUserIDWorker)
                        Array.Sort(intFirstDepartmentUserID)
                        For intDepartmentUserIDCursor = 0 To UBound(drsDepartmanUsers, 1)
                            If intFirstDepartmentUserID(intDepartmentUserIDCursor) <> intDepartmentUserIDWorker(intDepartmentUserIDCursor) Then
                                blnUpdateDepartment = True
                                Exit Sub
                            End If
                        Next
                    End If

                    dtvDepartmanlar = Nothing
                    dtvKullaniciDepartman = Nothing
                    dtvKullanicilar = Nothing
                End If

            End If

        End If

    End Sub


    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click

        Close()

    End Sub

    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        Dim strQuery As String
        Dim intUserCursor As Integer
        Dim intClbUserID As Integer
        Dim objOdbcCommand As Odbc.OdbcCommand
        Dim dtvDepartmanlar As DataView
        Dim strDepartmentPictureName As String
        Dim strPictureFolder As String
        Dim strMsgDeptFull As String = ""

        ' Counts other departments with the new name. The name currently saved is excluded, so
        ' saving an unchanged name passes. Only a count of exactly 1 adds the message.
        objOdbcCommand = New Odbc.OdbcCommand("SELECT COUNT(*) FROM dep_main WHERE department = ? AND department <> ?", mdl_Globals.oc1)
        ' Trimmed text is what gets saved below, so it is also what is checked here.
        objOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("department", Trim(txt_Departman.Text)))
        ' strDepartmentName is the name loaded by InitForm, which is the currently saved one.
        objOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("first_department", strDepartmentName))
        If objOdbcCommand.ExecuteScalar = 1 Then strMsgDeptFull = strMsgDeptFull & myDictionary("Department name has been defined before") & vbCrLf

        ' The name must pass mdl_Globals.AlphanumericCheck and be non-blank after trimming;
        ' otherwise "Department" joins the list of bad fields. Both operands are evaluated,
        ' because And does not short-circuit.
        If Not (mdl_Globals.AlphanumericCheck(txt_Departman.Text) And Not Trim(txt_Departman.Text) = "") Then strMsgDeptFull = strMsgDeptFull & myDictionary("Department") & vbCrLf

        If Not strMsgDeptFull = "" Then
            MessageBox.Show("-------------------" & vbCrLf & strMsgDeptFull & "-------------------" & vbCrLf & myDictionary("Fields above are missing or incorrect"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Only a newly chosen file that differs, ignoring case, from the picture on display counts
        ' as a change.
        If ofd_Resim.FileName.Length > 0 And Not ofd_Resim.FileName.ToLower = strDepartmentPicture.ToLower Then
            ' Splits at the last separator, e.g. "C:\pics\a.jpg" gives folder "C:\pics\" and name
            ' "a.jpg".
            strPictureFolder = ofd_Resim.FileName.Substring(0, ofd_Resim.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar)) & IO.Path.DirectorySeparatorChar
            strDepartmentPictureName = ofd_Resim.FileName.Substring(ofd_Resim.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)
            ' A file already inside the picture folder is used where it is. Any other file is
            ' written into that folder under the same name, after the user confirms any overwrite.
            If Not strPictureFolder.ToLower = mdl_Globals.strPictureFolder.ToLower Then
                If System.IO.File.Exists(mdl_Globals.strPictureFolder & strDepartmentPictureName) Then
                    If MessageBox.Show("""" & strDepartmentPictureName & """" & vbCrLf & myDictionary("Are you sure to overwrite this file?"), myDictionary("Warning!"), MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
                        MessageBox.Show(myDictionary("Please choose a different file or use the application's picture folder"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                End If
                Try
                    ' Saves the image as it is displayed in the picture box, not a byte copy of
                    ' the chosen file.
                    pic_DepartmanResmi.Image.Save(mdl_Globals.strPictureFolder & strDepartmentPictureName)
                Catch ex As Exception
                    mdl_Globals.ErrorHandler(ex, "frm_KullaniciDuzenleme->btn_Kaydet_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Saving The Picture") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End Try
            End If
        Else
            strDepartmentPictureName = ""
        End If

        ' With no new file, or the same file, the picture currently loaded is kept. After Delete
        ' Picture that value is "", so the picture is cleared.
        If ofd_Resim.FileName.Length = 0 Or ofd_Resim.FileName.ToLower = strDepartmentPicture.ToLower Then
            strDepartmentPictureName = strDepartmentPicture
        End If

        ' The kept picture is a full path, so only the file name after the last separator is
        ' stored. For example "C:\app\pics\x.jpg" is stored as "x.jpg", and "" stays "".
        If strDepartmentPictureName.LastIndexOf(IO.Path.DirectorySeparatorChar) >= 0 Then
            strDepartmentPictureName = strDepartmentPictureName.Substring(strDepartmentPictureName.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)
        End If

        ' intDepartmentID is an Integer taken from the form's Tag, so it is placed in the text
        ' directly; the user-typed values go in as parameters.
        objOdbcCommand = New Odbc.OdbcCommand("UPDATE dep_main SET department = ?, dep_picture = ? WHERE id = " & intDepartmentID, mdl_Globals.oc1)
        objOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("department", Trim(txt_Departman.Text)))
        objOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("dep_picture", strDepartmentPictureName))

        Try
            objOdbcCommand.ExecuteNonQuery()
        Catch ex As Exception
            mdl_Globals.ErrorHandler(ex, "frm_DepartmanTanimlama->btn_Kaydet_Click")
            MessageBox.Show(myDictionary("An Error Occured While Updating A Record") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        ' Reloads the shared department table so that InitForm and the Closed check see the saved
        ' name and picture.
        InitDataSet_Departmanlar()

        ' Membership is replaced as a whole: every row for this department is deleted, then one
        ' row is inserted per checked user. Users left unchecked end up with no usr_department
        ' row.
        objOdbcCommand = New Odbc.OdbcCommand("DELETE FROM usr_department WHERE dep_id = " & intDepartmentID, mdl_Globals.oc1)
        Try
            objOdbcCommand.ExecuteNonQuery()
        Catch ex As Exception
            mdl_Globals.ErrorHandler(ex, "frm_DepartmanTanimlama->btn_Kaydet_Click")
            MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        If clb_Kullanicilar.CheckedItems.Count > 0 Then
            For intUserCursor = 0 To clb_Kullanicilar.CheckedItems.Count - 1
                ' ItemData is the user id that InitForm put into each list item.
                intClbUserID = CType(clb_Kullanicilar.CheckedItems.Item(intUserCursor), mdl_Globals.clsItemData).ItemData
                objOdbcCommand = New Odbc.OdbcCommand("INSERT INTO usr_department (usr_id, dep_id) VALUES (" & intClbUserID & ", " & intDepartmentID & ")", mdl_Globals.oc1)
                Try
                    objOdbcCommand.ExecuteNonQuery()
                Catch ex As Exception
                    mdl_Globals.ErrorHandler(ex, "frm_DepartmanTanimlama->btn_Kaydet_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Stops at the first failed insert; rows already deleted or inserted stay as
                    ' they are, and the datasets are not reloaded.
                    Exit Sub
                End Try
            Next
        End If

        InitDataSet_KullaniciDepartman()

        MessageBox.Show(myDictionary("Changes are successfully saved"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Clearing the chosen file makes the next Save keep the stored picture unless a new one is
        ' picked.
        ofd_Resim.FileName = ""

        InitForm()

        dtvDepartmanlar = Nothing

    End Sub

    ''' <summary>
    ''' Undo discards unsaved edits by clearing the pending picture file and reloading everything
    ''' from the shared datasets. The load-time snapshot is not retaken.
    ''' </summary>
    Private Sub btn_Temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Temizle.Click

        ofd_Resim.FileName = ""
        InitForm()

    End Sub


    ''' <summary>
    ''' Clears both the current and the snapshot picture. With no file chosen, a later Save then
    ''' writes an empty dep_picture. The flag is raised here directly, because the Closed comparison
    ''' would see "" on both sides.
    ''' </summary>
    Private Sub llb_DeletePicture_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_DeletePicture.LinkClicked

        pic_DepartmanResmi.Image = mdl_Globals.imgDepartmanNopic
        ofd_Resim.FileName = ""
        strDepartmentPicture = ""
        strFirstDepartmentPicture = ""
        blnUpdateDepartment = True

    End Sub

    ''' <summary>
    ''' Only the displayed image and ofd_Resim.FileName change here; nothing is written until Save.
    ''' </summary>
    Private Sub pic_DepartmanResmi_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_DepartmanResmi.Click

        If ofd_Resim.ShowDialog(Me) = DialogResult.OK Then
            Dim imgPicture As Image
            Try
                imgPicture = LoadPictureFile(ofd_Resim.FileName)
            Catch ex As Exception
                mdl_Globals.ErrorHandler(ex, "frm_DepartmanDuzenleme->pic_DepartmanResmi_Click")
                MessageBox.Show(myDictionary("An Error Occured While Loading The Picture") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            pic_DepartmanResmi.Image = imgPicture
        End If

    End Sub

    Private Sub clb_Kullanicilar_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles clb_Kullanicilar.SelectedIndexChanged
        Dim clb_Sender As CheckedListBox
        Dim intSelectedUserID As Integer


        clb_Sender = CType(sender, CheckedListBox)
        If clb_Sender.SelectedItem Is Nothing Then Exit Sub
        intSelectedUserID = CType(clb_Sender.SelectedItem, clsItemData).ItemData


    End Sub

    ''' <summary>
    ''' Precondition: Me.Tag holds the id of a department present in dtsDepartmanlar. Otherwise Find
    ''' returns -1 and reading the row fails.
    ''' </summary>
    Private Sub InitForm()
        Dim intIndex As Integer
        Dim intDepartmentIndex As Integer
        Dim intUserIndex As Integer
        Dim dtvKullanicilar As DataView = New DataView(mdl_InitDataSets.dtsKullanicilar.Tables(0))
        Dim dtvKullaniciDepartman As DataView = New DataView(mdl_InitDataSets.dtsKullaniciDepartman.Tables(0))
        Dim dtvDepartmanlar As DataView = New DataView(mdl_InitDataSets.dtsDepartmanlar.Tables(0))

        intDepartmentID = Me.Tag

        DepartmanResmiDegistir(intDepartmentID)

        dtvDepartmanlar.Sort = "id"
        intDepartmentIndex = dtvDepartmanlar.Find(intDepartmentID)

        txt_Departman.Text = dtvDepartmanlar(intDepartmentIndex).Item("department")
        strDepartmentName = txt_Departman.Text

        Dim drsDepartmanUsers As Object
        Dim clb_Sender As CheckedListBox = clb_Kullanicilar
        Dim ocmKullanicilar As Odbc.OdbcCommand
        Dim dr1 As Odbc.OdbcDataReader
        Dim strUserName As String
        Dim intCurrentUserIndex As Integer

        ' The list starts empty, so the index used with SetItemChecked below matches the position
        ' of each member just added.
        clb_Sender.Items.Clear()
        dtvKullaniciDepartman.Sort = "dep_id"
        intDepartmentIndex = dtvKullaniciDepartman.Find(intDepartmentID)
        If intDepartmentIndex <> -1 Then
            drsDepartmanUsers = dtvKullaniciDepartman.FindRows(intDepartmentID)

            ' One slot per member row, filled in the same order as the checked items.
            ReDim intDepartmentUserID(UBound(drsDepartmanUsers, 1))
            dtvKullanicilar.Sort = "id"
            For intIndex = 0 To UBound(drsDepartmanUsers, 1)
                ' Looks up each member by id in the users table to build the shown name as first
                ' name, a space, then last name.
                intCurrentUserIndex = dtvKullanicilar.Find(drsDepartmanUsers(intIndex).Item("usr_id"))
                strUserName = dtvKullanicilar(intCurrentUserIndex).Item("usr_name") & " " & dtvKullanicilar(intCurrentUserIndex).Item("usr_lastname")
                clb_Sender.Items.Add(New clsItemData(strUserName, drsDepartmanUsers(intIndex).Item("usr_id")))
                clb_Sender.SetItemChecked(intIndex, True)
                intDepartmentUserID(intIndex) = drsDepartmanUsers(intIndex).Item("usr_id")
            Next
        End If

        ' Adds, unchecked and sorted by name, the users who have no usr_department row at all.
        ' Users who belong to another department are therefore not offered.
        ocmKullanicilar = New Odbc.OdbcCommand("SELECT usr_main.id, usr_main.usr_name, usr_main.usr_lastname FROM usr_main LEFT JOIN usr_department ON usr_main.id = usr_department.usr_id WHERE usr_department.usr_id IS NULL ORDER BY usr_main.usr_name, usr_main.usr_lastname", mdl_Globals.oc1)
        dr1 = ocmKullanicilar.ExecuteReader()
        While dr1.Read()
            clb_Sender.Items.Add(New clsItemData(dr1.Item("usr_name") & " " & dr1.Item("usr_lastname"), dr1.Item("id")))
        End While
        dr1.Close()
        clb_Sender = Nothing

        txt_Departman.Focus()

        dtvDepartmanlar = Nothing
        dtvKullaniciDepartman = Nothing
        dtvKullanicilar = Nothing

    End Sub

    ''' <summary>
    ''' Shows the stored picture for the given department and sets strDepartmentPicture to its full
    ''' path. If the department is absent, its dep_picture is empty or the file is not found under
    ''' strPictureFolder, it shows the placeholder image and sets "".
    ''' </summary>
    Private Sub DepartmanResmiDegistir(ByVal intDepartmanID As Integer)
        Dim dtvDepartmanlar As DataView = New DataView(mdl_InitDataSets.dtsDepartmanlar.Tables(0))
        Dim intDepartmanIndex As Integer

        dtvDepartmanlar.Sort = "id"
        intDepartmanIndex = dtvDepartmanlar.Find(intDepartmanID)
        If Not intDepartmanIndex = -1 Then
            If Not dtvDepartmanlar(intDepartmanIndex).Item("dep_picture") = "" Then
                Dim strPicture As String = mdl_Globals.strPictureFolder & dtvDepartmanlar(intDepartmanIndex).Item("dep_picture")
                If System.IO.File.Exists(strPicture) Then
                    pic_DepartmanResmi.Image = LoadPictureFile(strPicture)
                    strDepartmentPicture = strPicture
                Else
                    pic_DepartmanResmi.Image = mdl_Globals.imgDepartmanNopic
                    strDepartmentPicture = ""
                End If
            Else
                pic_DepartmanResmi.Image = mdl_Globals.imgDepartmanNopic
                strDepartmentPicture = ""
            End If
        Else
            pic_DepartmanResmi.Image = mdl_Globals.imgDepartmanNopic
            strDepartmentPicture = ""
        End If

        dtvDepartmanlar = Nothing

    End Sub

    ''' <summary>
    ''' Builds a manifest resource name as the assembly name with spaces changed to underscores,
    ''' then a dot, then the file name, and returns its stream. It returns Nothing when no resource
    ''' name matches exactly.
    ''' </summary>
    Private Function GetResource(ByVal strFileName As String) As System.IO.Stream

        Dim objAssembly As System.Reflection.Assembly = [GetType]().Assembly
        Dim objStream As System.IO.Stream
        Dim strResources() As String
        Dim strTemp As String

        strFileName = objAssembly.GetName().Name.Replace(" ", "_") & "." & strFileName
        strResources = objAssembly.GetManifestResourceNames()

        For Each strTemp In strResources
            If strTemp = strFileName Then
                objStream = objAssembly.GetManifestResourceStream(strTemp)
                Exit For
            End If
        Next

        Return objStream

    End Function

    ''' <summary>
    ''' Sets every caption through myDictionary, so the form follows the active language table.
    ''' </summary>
    Private Sub SetLanguage()

        ' frm_DepartmanDuzenleme
        Me.Text = myDictionary("Edit Department")

        ' lbl_Departman
        lbl_Departman.Text = myDictionary("Department") & " :"

        ' lbl_Kullanicilar
        lbl_Kullanicilar.Text = myDictionary("Users") & " :"

        ' lbl_ResimSecim
        lbl_ResimSecim.Text = myDictionary("Browse a picture")

        ' llb_DeletePicture
        llb_DeletePicture.Text = myDictionary("Delete Picture")

        ' btn_Close
        btn_Close.Text = myDictionary("Close")

        ' btn_Temizle
        btn_Temizle.Text = myDictionary("Undo")

        ' btn_Kaydet
        btn_Kaydet.Text = myDictionary("Save")

        ' ofd_Resim
        ofd_Resim.Filter = myDictionary("Picture Files") & " (*.bmp;*.jpg;*.gif)|*.bmp;*.jpg;*.gif|" & myDictionary("All Files") & " (*.*)|*.*"
        ' The filter gives two entries, bmp, jpg and gif pictures first and then all files, each
        ' with a translated label.
        ofd_Resim.Title = myDictionary("Select a Picture")

    End Sub

End Class
