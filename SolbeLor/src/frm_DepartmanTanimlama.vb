' Defines a department with an optional picture and a set of users who have no department yet. On
' load, SetLanguage translates the captions and InitForm resets the inputs and fills the checklist
' of unassigned users from the shared connection oc1. Saving validates the name, stores the
' picture file in strPictureFolder, and then inserts the department row and one usr_department row
' per checked user in a single transaction. After a commit the shared data sets are refreshed and
' the form is reset. The picture box and ofd_Resim.FileName are kept in step: the file name is
' what decides whether a picture is saved.
Imports System.IO
Imports System.Reflection
Imports Microsoft.Data.Odbc

Public Class frm_DepartmanTanimlama
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#Region " Event Procedures "

    ''' <summary>
    ''' Captions are translated first, and then InitForm loads the user list and clears the inputs.
    ''' </summary>
    Private Sub frm_DepartmanTanimlama_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SetLanguage()
        'Forma başlangıç değerlerini ver
        InitForm()
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Any validation error or a refused overwrite exits before a transaction is opened. A database
    ''' error rolls back and jumps to CleanUp, so the form keeps what the user entered.
    ''' </summary>
    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click

        Dim ocmOdbcCommand As OdbcCommand
        Dim strSql As String
        Dim strSelectedFolder As String
        Dim strSelectedFileName As String
        Dim strFileName As String
        Dim strError As String = ""

        Dim ioEx As System.Exception
        Dim ioExUser As System.Exception
        Dim i As Integer
        Dim selectedusr_id As Integer
        Dim selecteddep_id As Integer
        Dim otrTransaction As OdbcTransaction

        'Departman adı kontrolü
        ocmOdbcCommand = New OdbcCommand("SELECT COUNT(*) FROM dep_main WHERE department = ?", oc1)
        ocmOdbcCommand.Parameters.Add(New OdbcParameter("@department", Trim(txt_Departman.Text)))
        ' The count compares the trimmed name, so "Sales " and "Sales" count as the same name.
        If ocmOdbcCommand.ExecuteScalar() = 1 Then
            'Departman adı daha önceden tanımlanmış
            strError &= myDictionary("Department name has been defined before") & vbNewLine
        End If

        'Departman adı AlphanumericCheck
        If Not (AlphanumericCheck(txt_Departman.Text) And Trim(txt_Departman.Text) <> "") Then
            'Departman adı yalnızca küçük/büyük harf, rakam ve boşuk karakteri içerebilir!
            strError &= myDictionary("Department") & vbNewLine
        End If

        If strError <> "" Then
            ' Errors are collected first, so one message lists every problem between dashed lines.
            MessageBox.Show("-------------------" & vbNewLine & strError & "-------------------" & vbNewLine & myDictionary("Fields above are missing or incorrect"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        'Resim varsa, resim dosyasını kopyala
        If ofd_Resim.FileName <> "" Then
            'FileName'den dosya yolu ve adı çıkartılıyor
            strSelectedFolder = ofd_Resim.FileName.Substring(0, ofd_Resim.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar)) & IO.Path.DirectorySeparatorChar
            strSelectedFileName = ofd_Resim.FileName.Substring(ofd_Resim.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)

            'Seçilen dosya resim dosyaları folder'ında değilse
            If strSelectedFolder.ToLower <> strPictureFolder.ToLower Then
                'Aynı dosya adlı bir dosya varmı?
                If File.Exists(strPictureFolder & strSelectedFileName) Then
                    ' Answering No stops the save before anything is written to the disk or the
                    ' database.
                    If MessageBox.Show("""" & strSelectedFileName & """" & vbCrLf & myDictionary("Are you sure to overwrite this file?"), myDictionary("Warning!"), MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = DialogResult.No Then
                        MessageBox.Show(myDictionary("Please choose a different file or use the application's picture folder"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                End If

                ' The image shown in the picture box is saved, not a copy of the file's bytes.
                ' When the file already sits in the picture folder, nothing is written and only
                ' its name is stored.
                pic_DepartmanResmi.Image.Save(strPictureFolder & strSelectedFileName)
            End If
            strFileName = strSelectedFileName
        Else
            ' An empty dep_picture marks a department without a picture, for example after Delete
            ' Picture cleared the file name.
            strFileName = ""
        End If

        'Departmant main kaydı insert ediliyor
        strSql = "INSERT INTO dep_main (department, dep_picture) VALUES (?, ?)"
        ' The transaction covers the department row and every user link, so either all of them are
        ' committed or none is.
        otrTransaction = oc1.BeginTransaction()
        ocmOdbcCommand = New OdbcCommand(strSql, oc1, otrTransaction)
        ocmOdbcCommand.Parameters.Add(New OdbcParameter("@department", Trim(txt_Departman.Text)))
        ocmOdbcCommand.Parameters.Add(New OdbcParameter("@dep_picture", strFileName))
        Try
            ocmOdbcCommand.ExecuteNonQuery()
        Catch ioEx
            otrTransaction.Rollback()
            Call ErrorHandler(ioEx, "frm_DepartmanTanimlama->btn_Kaydet_Click")
            MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ioEx.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo CleanUp
        End Try

        'Son insert edilen Department_ID's alınıyor
        ' The new department's id is looked up by its name inside the same transaction, so rows
        ' inserted meanwhile by other clients do not affect it.
        ocmOdbcCommand = New OdbcCommand("SELECT MAX(id) FROM dep_main WHERE department = ?", oc1, otrTransaction)
        ocmOdbcCommand.Parameters.Add(New OdbcParameter("@department", Trim(txt_Departman.Text)))
        ' MAX(id) for the just-inserted name, read inside the same transaction, gives the new
        ' row's id. For example, if the row was given id 42, the user links below get dep_id 42.
        selecteddep_id = ocmOdbcCommand.ExecuteScalar()

        'Seçilmiş kullanıcılar kaydediliyor
        If clb_Kullanicilar.CheckedItems.Count > 0 Then

            For i = 0 To clb_Kullanicilar.CheckedItems.Count - 1
                ' ItemData holds the user id that InitForm stored as text. It is used here as an
                ' Integer.
                selectedusr_id = CType(clb_Kullanicilar.CheckedItems(i), clsItemData).ItemData
                ' Both values are Integers, so only numbers are built into the statement.
                ocmOdbcCommand = New OdbcCommand("INSERT INTO usr_department (usr_id, dep_id) VALUES (" & selectedusr_id & ", " & selecteddep_id & ")", oc1, otrTransaction)
                Try
                    ocmOdbcCommand.ExecuteNonQuery()
                Catch ioExUser
                    otrTransaction.Rollback()
                    Call ErrorHandler(ioExUser, "frm_DepartmanTanimlama->btn_Kaydet_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ioExUser.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' A failure here rolls back the department row and any user rows already
                    ' inserted.
                    GoTo CleanUp
                End Try
            Next
        End If

        otrTransaction.Commit()
        Call InitDataSet_Departmanlar()

        ' This test must run before InitForm, because InitForm clears clb_Kullanicilar and would
        ' make the count zero.
        If clb_Kullanicilar.CheckedItems.Count > 0 Then
            Call InitDataSet_KullaniciDepartman()
        End If

        MessageBox.Show("""" & txt_Departman.Text & """" & " " & myDictionary("Department successfully saved"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' The reset reloads the list, so users who were just assigned no longer appear in it.
        Call InitForm()

        ' Both flags are set only on this success path. Error paths skip them by jumping to
        ' CleanUp.
        blnInsertDepartment = True
        blnInsertUser = True

' Error paths land here and skip the commit, the data set refreshes, the success message and the
' form reset.
CleanUp:
    End Sub

    Private Sub btn_Temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Temizle.Click
        'Form resetleniyor
        InitForm()
    End Sub

    Private Sub pic_DepartmanResmi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pic_DepartmanResmi.Click
        Dim fromImage As Image
        Dim ioEx As System.Exception

        If ofd_Resim.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            Try
                fromImage = LoadPictureFile(ofd_Resim.FileName)
            Catch ioEx
                Call ErrorHandler(ioEx, "frm_DepartmanTanimlama->pic_DepartmanResmi_Click")
                MessageBox.Show(myDictionary("An Error Occured While Loading The Picture") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ioEx.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End Try
            pic_DepartmanResmi.Image = fromImage
        End If
    End Sub

    ''' <summary>
    ''' Clearing the file name is what makes the next save store no picture. Resetting the image
    ''' alone would not.
    ''' </summary>
    Private Sub llb_DeletePicture_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_DeletePicture.LinkClicked
        pic_DepartmanResmi.Image = imgDepartmanNopic
        ofd_Resim.FileName = ""
    End Sub

    Private Sub clb_Kullanicilar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clb_Kullanicilar.SelectedIndexChanged
        Dim clb_Kullanicilar As CheckedListBox = CType(sender, CheckedListBox)
        If clb_Kullanicilar.SelectedItem Is Nothing Then Exit Sub
        Dim usr_id As Integer = CType(clb_Kullanicilar.SelectedItem, clsItemData).ItemData
    End Sub

#End Region

#Region " Private Procedures "

    ''' <summary>
    ''' Puts the form into its empty state: default picture, no chosen file, blank name, and a fresh
    ''' user list.
    ''' </summary>
    Private Sub InitForm()
        Dim dtvDepartman As New DataView(dtsDepartmanlar.Tables(0))

        pic_DepartmanResmi.Image = imgDepartmanNopic
        ofd_Resim.FileName = ""

        txt_Departman.Text = ""

        Dim i As Integer
        clb_Kullanicilar.Items.Clear()
        'Departmanı olmayan kullanıcılar listeye dolduruluyor
        Dim ocmOdbcCommand As New OdbcCommand("SELECT usr_main.id, usr_main.usr_name, usr_main.usr_lastname FROM usr_main LEFT JOIN usr_department ON usr_main.id = usr_department.usr_id WHERE usr_department.usr_id IS NULL ORDER BY usr_main.usr_name, usr_main.usr_lastname", oc1)
        Dim dtrOdbcDataReader As OdbcDataReader = ocmOdbcCommand.ExecuteReader()

        While dtrOdbcDataReader.Read()
            ' Each item shows "first last" and carries the user id, which btn_Kaydet_Click reads
            ' back as ItemData.
            clb_Kullanicilar.Items.Add(New clsItemData(dtrOdbcDataReader.Item("usr_name") & " " & dtrOdbcDataReader.Item("usr_lastname"), CStr(dtrOdbcDataReader.Item("id"))))
        End While
        ' The reader is closed before any other command runs on oc1.
        dtrOdbcDataReader.Close()

        txt_Departman.Focus()

        dtvDepartman = Nothing
    End Sub

    ''' <summary>
    ''' Looks up an embedded resource by its file name, with the assembly name as a prefix. If no
    ''' manifest name matches, it returns Nothing.
    ''' </summary>
    Private Function GetResource(ByVal strFileName As String) As Stream
        Dim varCurrentAssembly As [Assembly]
        Dim dtmTemp As Stream
        Dim fileResource As String
        'Implementing application name before file, remember the dot character!
        varCurrentAssembly = Me.GetType.Assembly
        ' Spaces in the assembly name become underscores. For example, assembly "My App" and file
        ' "x.gif" give "My_App.x.gif".
        strFileName = varCurrentAssembly.GetName.Name.Replace(" ", "_") & "." & strFileName
        ' Names are compared exactly, so the case of the file name must match the embedded
        ' resource name.
        For Each fileResource In varCurrentAssembly.GetManifestResourceNames
            If fileResource = strFileName Then
                'Returns the resource
                dtmTemp = varCurrentAssembly.GetManifestResourceStream(fileResource)
                Exit For
            End If
        Next
        Return dtmTemp
    End Function

    ''' <summary>
    ''' Every caption comes from myDictionary, so the form follows the selected language.
    ''' </summary>
    Private Sub SetLanguage()
        Me.Text = myDictionary("Define Department")
        lbl_Departman.Text = myDictionary("Department") & " :"
        lbl_Kullanicilar.Text = myDictionary("Users") & " :"
        lbl_ResimSecim.Text = myDictionary("Browse a picture")
        llb_DeletePicture.Text = myDictionary("Delete Picture")
        btn_Close.Text = myDictionary("Close")
        btn_Temizle.Text = myDictionary("Undo")
        btn_Kaydet.Text = myDictionary("Save")
        ' The filter is made of description|pattern pairs: a picture entry for bmp, jpg and gif,
        ' and an all-files entry.
        ofd_Resim.Filter = myDictionary("Picture Files") & " (*.bmp;*.jpg;*.gif)|*.bmp;*.jpg;*.gif|" & myDictionary("All Files") & " (*.*)|*.*"
        ofd_Resim.Title = myDictionary("Select a Picture")
    End Sub

#End Region

End Class
