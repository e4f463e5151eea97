' Provides a dialog for renaming one account code (an acc_main row whose id arrives in the form's
' Tag) and for assigning it to one user or to none. On load, InitForm fills the text box and user
' list from the shared in-memory data sets, and a snapshot of the starting code and user is taken.
' Saving writes acc_main first, then inserts, updates or deletes the usr_accountcode link,
' reloading the data sets after each part. On close, the data sets are compared with the snapshot
' to raise the shared blnUpdateAccountCode flag.
Option Strict Off
Option Explicit On 
Imports Microsoft.Data.Odbc
Public Class frm_AccountCodeDuzenleme
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Last code known to be stored for this row; the duplicate check lets this value through so
    ''' saving an unchanged code is not rejected.
    ''' </summary>
    Private strAccountCode As String = ""
    ''' <summary>
    ''' acc_main id read from the form's Tag by InitForm; every query and lookup in the form keys on
    ''' it.
    ''' </summary>
    Private intAccountCodeID As Integer = 0
    Private intUserID As Integer = 0
    ''' <summary>
    ''' Snapshot taken once in Load after InitForm; Closed compares against it, so Undo or Save
    ''' never reset it.
    ''' </summary>
    Private strFirstAccountCode As String = ""
    Private intFirstUserID As Integer = 0

    Private Sub frm_AccountCodeDuzenleme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLanguage()
        InitForm()
        ' Must run after InitForm, which is what fills strAccountCode and intUserID from the data
        ' sets.
        strFirstAccountCode = strAccountCode
        intFirstUserID = intUserID
    End Sub

    Private Sub frm_AccountCodeDuzenleme_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim dtvAccountCodelar As DataView
        Dim dtvKullaniciAccountCode As DataView

        ' Reads the data sets as they stand at close, so changes from any save made while the form
        ' was open are seen here.
        dtvAccountCodelar = New DataView(dtsAccountCodelar.Tables(0))
        dtvKullaniciAccountCode = New DataView(dtsKullaniciAccountCode.Tables(0))

        dtvAccountCodelar.Sort = "id"

        Dim strCurrentAccountCode As String = dtvAccountCodelar(dtvAccountCodelar.Find(intAccountCodeID)).Item("accountcode")
        Dim intCurrentUserID As Integer

        dtvKullaniciAccountCode.Sort = "acc_id"

        Dim intTmp As Integer = dtvKullaniciAccountCode.Find(intAccountCodeID)

        ' No usr_accountcode row means no user, which matches the 0 used for the -None- entry.
        If intTmp = -1 Then
            intCurrentUserID = 0
        Else
            intCurrentUserID = dtvKullaniciAccountCode(intTmp).Item("usr_id")
        End If

        ' Any change to the code or the owning user raises the flag; it is never cleared here.
        If strFirstAccountCode <> strCurrentAccountCode Or intFirstUserID <> intCurrentUserID Then
            blnUpdateAccountCode = True
        End If

        dtvAccountCodelar = Nothing
        dtvKullaniciAccountCode = Nothing
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        Dim dtvAccountCodelar As DataView
        Dim dtvKullaniciAccountCode As DataView
        Dim strMissingFields As String

        dtvKullaniciAccountCode = New DataView(dtsKullaniciAccountCode.Tables(0))

        strMissingFields = ""

        'Check Required Fields
        If Not AlphanumericCheck(txt_AccountCode.Text) Or txt_AccountCode.Text = "" Then
            strMissingFields = strMissingFields & myDictionary("Account Code") & vbNewLine
        End If

        If strMissingFields <> "" Then
            MessageBox.Show("-------------------" & vbNewLine & strMissingFields & "-------------------" & vbNewLine & myDictionary("Fields above are missing or incorrect"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
        Else

            dtvAccountCodelar = New DataView(dtsAccountCodelar.Tables(0))
            dtvAccountCodelar.Sort = "accountcode"

            ' A found code is only a conflict when it differs from the row's own current code. For
            ' example, with "ABC" stored here, saving "ABC" passes while "XYZ" fails if another
            ' row holds it.
            If dtvAccountCodelar.Find(txt_AccountCode.Text) >= 0 And txt_AccountCode.Text <> strAccountCode Then
                MessageBox.Show("""" & txt_AccountCode.Text & """" & " " & myDictionary("Account code already exists"), myDictionary("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Else
                ' Get the selected user.
                Dim ctlComboBox As ComboBox = Me.cmb_Kullanici
                Dim selectedUser As clsItemData = CType(ctlComboBox.SelectedItem, clsItemData)
                Dim intKullaniciID As Integer = CType(selectedUser.ItemData, Integer)

                Dim cmdEdit As OdbcCommand

                ' The id is concatenated as an integer, while the user-typed code goes through the
                ' ODBC positional parameter.
                cmdEdit = New OdbcCommand("UPDATE acc_main SET accountcode = ? WHERE id = " & intAccountCodeID, oc1)
                cmdEdit.Parameters.Add(New OdbcParameter("accountcode", Trim(txt_AccountCode.Text)))
                Try
                    cmdEdit.ExecuteNonQuery()
                Catch ex As Exception
                    ErrorHandler(ex, "frm_AccountCodeDuzenleme->btn_Kaydet_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    ' Leaving here skips every usr_accountcode change and both reloads.
                    Exit Sub
                End Try

                'Account Codelar tablosunu Update et
                Call InitDataSet_AccountCodelar()
                ' Keeps the duplicate check and Undo in line with what was just written.
                strAccountCode = Trim(txt_AccountCode.Text)

                If intKullaniciID > 0 Then
                    'Eklenen yeni account code'un id'sini çek
                    dtvAccountCodelar = New DataView(dtsAccountCodelar.Tables(0))
                    dtvAccountCodelar.Sort = "accountcode"

                    ' Finds the row again by its new code in the reloaded table; the update kept
                    ' its id, so this is the same row as intAccountCodeID.
                    Dim intNewAccountCodeID As Integer = dtvAccountCodelar(dtvAccountCodelar.Find(txt_AccountCode.Text)).Item("id")
                    dtvKullaniciAccountCode.Sort = "acc_id"

                    ' Decides between updating the existing link and inserting a new one, so each
                    ' account code keeps at most one usr_accountcode row through this form.
                    If dtvKullaniciAccountCode.Find(intNewAccountCodeID) <> -1 Then
                        'eger "usr_accountcode" tablosunda bu account code varsa usr_id update et
                        cmdEdit = New OdbcCommand("UPDATE usr_accountcode SET usr_id = " & intKullaniciID & " WHERE acc_id = " & intAccountCodeID, oc1)
                        Try
                            cmdEdit.ExecuteNonQuery()
                        Catch ex As Exception
                            ErrorHandler(ex, "frm_AccountCodeDuzenleme->btn_Kaydet_Click")
                            MessageBox.Show(myDictionary("An Error Occured While Updating A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End Try
                    Else
                        'eger "usr_accountcode" tablosunda bu account code yoksa yeni kayit yap
                        Dim strSQL As String
                        strSQL = "INSERT INTO usr_accountcode (usr_id, acc_id) VALUES (" & intKullaniciID & ", " & intAccountCodeID & ")"

                        cmdEdit = New OdbcCommand(strSQL, oc1)
                        Try
                            cmdEdit.ExecuteNonQuery()
                        Catch ex As Exception
                            ErrorHandler(ex, "frm_AccountCodeDuzenleme->btn_Kaydet_Click")
                            MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                            Exit Sub
                        End Try
                    End If
                Else
                    'eger "usr_accountcode" tablosundan bu account code'u silmemiz gerekiyosa
                    cmdEdit = New OdbcCommand("DELETE FROM usr_accountcode WHERE acc_id = " & intAccountCodeID, oc1)
                    Try
                        cmdEdit.ExecuteNonQuery()
                    Catch ex As Exception
                        ErrorHandler(ex, "frm_AccountCodeDuzenleme->btn_Kaydet_Click")
                        MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                        Exit Sub
                    End Try
                End If

                ' Reload happens only when every statement succeeded, because each failure path
                ' exits first.
                Call InitDataSet_KullaniciAccountCode()

                MessageBox.Show(myDictionary("Changes are successfully saved"), myDictionary("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        End If

        dtvAccountCodelar = Nothing
        dtvKullaniciAccountCode = Nothing
    End Sub

    Private Sub btn_GeriAl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_GeriAl.Click
        ' Rebuilds the fields from the data sets, so after a save it returns to the saved values
        ' rather than those seen at load.
        InitForm()
    End Sub

    Private Sub cmb_Kullanici_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb_Kullanici.SelectedIndexChanged
        Dim ctlComboBox As ComboBox = sender
        Dim selectedUser As clsItemData = CType(ctlComboBox.SelectedItem, clsItemData)
        ' This local shadows the field, so changing the selection only swaps the picture; the
        ' chosen user is read again from the combo box on save.
        Dim intUserID As Integer = CType(selectedUser.ItemData, Integer)

        Call KullaniciResmiDegistir(intUserID)
    End Sub

    Private Sub InitForm()
        Dim dtvKullanicilar As DataView
        Dim dtvKullaniciAccountCode As DataView
        Dim dtvAccountCodelar As DataView

        dtvKullanicilar = New DataView(dtsKullanicilar.Tables(0))
        dtvKullaniciAccountCode = New DataView(dtsKullaniciAccountCode.Tables(0))
        dtvAccountCodelar = New DataView(dtsAccountCodelar.Tables(0))

        Dim intCurrentUserSelectedIndex As Integer = 0

        ' Tag must hold an acc_main id. The loop keeps the last matching row. With no match,
        ' intUserID stays 0, which matches the -None- entry.
        intAccountCodeID = CType(Me.Tag, Integer)
        intUserID = 0

        'kullanici id'sini al
        Dim intCounter As Integer
        For intCounter = 0 To dtvKullaniciAccountCode.Count - 1
            If dtvKullaniciAccountCode.Item(intCounter)("acc_id") = intAccountCodeID Then
                intUserID = dtvKullaniciAccountCode.Item(intCounter)("usr_id")
            End If
        Next

        'account code'u al
        dtvAccountCodelar.Sort = "id"
        strAccountCode = dtvAccountCodelar(dtvAccountCodelar.Find(intAccountCodeID)).Item("accountcode")
        txt_AccountCode.Text = strAccountCode

        ' cmb_Kullanici Fill
        With cmb_Kullanici
            .Items.Clear()

            ' Entry 0 is the -None- choice with id 0, so each real user sits one index above its
            ' position in the sorted view.
            .Items.Add(New clsItemData(myDictionary("-None-"), CStr(0)))

            dtvKullanicilar.Sort = "usr_name, usr_lastname"
            For intCounter = 0 To dtvKullanicilar.Count - 1
                .Items.Add(New clsItemData(dtvKullanicilar.Item(intCounter)("usr_name") & " " & dtvKullanicilar.Item(intCounter)("usr_lastname"), dtvKullanicilar.Item(intCounter)("id")))
                If dtvKullanicilar.Item(intCounter)("id") = intUserID Then
                    ' Adds one for the -None- entry; a user at sorted position 2 becomes combo
                    ' index 3, and with no match the index stays 0.
                    intCurrentUserSelectedIndex = intCounter + 1
                End If
            Next

            .SelectedIndex = intCurrentUserSelectedIndex

            'kullanici resmini degistir
            Call KullaniciResmiDegistir(intUserID)
        End With

        txt_AccountCode.Focus()

        dtvKullanicilar = Nothing
        dtvKullaniciAccountCode = Nothing
        dtvAccountCodelar = Nothing
    End Sub

    Private Sub KullaniciResmiDegistir(ByVal intKullaniciID As Integer)
        Dim dtvKullanicilar As DataView

        dtvKullanicilar = New DataView(dtsKullanicilar.Tables(0))

        ' The old image is captured before it is replaced so it can be handed to
        ' DisposeReplacedPicture afterwards.
        Dim imgOld As Image = pic_KullaniciResmi.Image

        dtvKullanicilar.Sort = "id"
        ' Id 0 from -None- and any id missing from the user table both take the default picture.
        Dim intRow As Integer = dtvKullanicilar.Find(intKullaniciID)
        If intRow = -1 Then
            pic_KullaniciResmi.Image = imgKullaniciNopic
        Else
            'Kullanici resmini ayarla
            Dim strPictureFileName As String
            ' An empty picture name, or a file that is not in strPictureFolder, also falls back to
            ' the default picture.
            If dtvKullanicilar(intRow).Item("usr_picture") <> "" Then
                strPictureFileName = strPictureFolder & dtvKullanicilar(intRow).Item("usr_picture")

                If System.IO.File.Exists(strPictureFileName) Then
                    pic_KullaniciResmi.Image = Image.FromFile(strPictureFileName)
                Else
                    pic_KullaniciResmi.Image = imgKullaniciNopic
                End If
            Else
                pic_KullaniciResmi.Image = imgKullaniciNopic
            End If
        End If

        DisposeReplacedPicture(imgOld, pic_KullaniciResmi)

        dtvKullanicilar = Nothing
    End Sub

    Private Function GetResource(ByVal strFileName As String) As System.IO.Stream
        Dim fileSteam As System.IO.Stream
        Dim myAssembly As System.Reflection.Assembly = System.Reflection.Assembly.GetAssembly(Me.[GetType])

        ' Resource names are looked up as assembly name with spaces turned into underscores, a
        ' dot, then the file name; for example "My App" and "logo.png" give "My_App.logo.png".
        strFileName = myAssembly.GetName().Name.Replace(" ", "_") & "." & strFileName

        For Each strName As String In myAssembly.GetManifestResourceNames()
            ' Only an exact, case-sensitive match counts; with none, fileSteam is never assigned
            ' and Nothing is returned.
            If strName = strFileName Then
                ' Found it, get it and get out!
                fileSteam = myAssembly.GetManifestResourceStream(strName)
                Exit For
            End If
        Next

        Return fileSteam
    End Function

    Private Sub SetLanguage()
        ' Each caption is fetched through myDictionary by its English text, so these strings act
        ' as lookup keys.
        Me.Text = myDictionary("Edit Account Code")

        lbl_Kullanici.Text = myDictionary("User") & " :"
        btn_Close.Text = myDictionary("Close")
        btn_GeriAl.Text = myDictionary("Undo")
        btn_Kaydet.Text = myDictionary("Save")

    End Sub
End Class
