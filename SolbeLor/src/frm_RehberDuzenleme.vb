' Edits one phonebook row whose id is held in the form's Tag, using the shared ODBC connection
' oc1. On load, captions are translated, InitForm reads the row into the text boxes and records
' its values, and Load then copies those values into the strFirst fields. Save validates the four
' boxes, writes them with a parameterized UPDATE and closes the form, while Undo re-reads the row.
' When the form closes, the row is read again, and any difference from the first recorded values
' sets the shared blnUpdatePhonebook flag.
Imports Microsoft.Data.Odbc

Public Class frm_RehberDuzenleme
    ''' <summary>
    ''' Values last loaded from the database by InitForm; they are refreshed on every Undo.
    ''' </summary>
    Private strRehberIsim As String = ""
    Private strRehberSoyad As String = ""
    Private strRehberSirket As String = ""
    Private strRehberTelefonNo As String = ""

    ''' <summary>
    ''' Values as they stood when the form opened; they are set once in Load and only compared in
    ''' the Closed handler, so later Undo reloads do not move this baseline.
    ''' </summary>
    Private strFirstRehberIsim As String = ""
    Private strFirstRehberSoyad As String = ""
    Private strFirstRehberSirket As String = ""
    Private strFirstRehberTelefonNo As String = ""

    Private Sub frm_RehberDuzenleme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLanguage()
        Call InitForm()

        ' Must run after InitForm, because the strRehber fields stay empty until it has read the
        ' row.
        strFirstRehberIsim = strRehberIsim
        strFirstRehberSoyad = strRehberSoyad
        strFirstRehberSirket = strRehberSirket
        strFirstRehberTelefonNo = strRehberTelefonNo
    End Sub

    Private Sub frm_RehberDuzenleme_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        Dim oc As OdbcCommand
        Dim oda As OdbcDataReader

        ' Re-reads the row after any save so the comparison sees what is actually stored, whether
        ' or not the update succeeded.
        oc = New OdbcCommand("SELECT * FROM pb_item WHERE id = " & Me.Tag, oc1)
        oda = oc.ExecuteReader

        'Setting blnUpdatePhonebook value to True.
        'If all records are updated.

        If oda.Read Then
            ' The first differing column sets the flag and the remaining columns are not checked;
            ' nothing here sets the flag back to False.
            If strFirstRehberIsim <> oda("pb_name") Then
                blnUpdatePhonebook = True
            ElseIf strFirstRehberSoyad <> oda("pb_lastname") Then
                blnUpdatePhonebook = True
            ElseIf strFirstRehberSirket <> oda("pb_company") Then
                blnUpdatePhonebook = True
            ElseIf strFirstRehberTelefonNo <> oda("pb_phonenumber") Then
                blnUpdatePhonebook = True
            Else
                'No changes made on Phonebook.    
            End If
        Else
            'No record found! Never happen.
        End If

        oda.Close()
        oda = Nothing
    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        Dim oc As OdbcCommand
        Dim strMsg As String = ""

        If Not AlphanumericCheck(txt_Isim.Text) Then
            strMsg &= myDictionary("First Name") & vbCrLf
        End If

        If Not AlphanumericCheck(txt_Soyad.Text) Then
            strMsg &= myDictionary("Last Name") & vbCrLf
        End If

        If Not AlphanumericCheck(txt_Sirket.Text) Then
            strMsg &= myDictionary("Company") & vbCrLf
        End If

        ' Only the phone number must be non-empty. And evaluates both sides, so AlphanumericCheck
        ' runs even on an empty box. For example, a rejected first name plus an empty phone lists
        ' both labels between the dashed lines.
        If Not (AlphanumericCheck(txt_TelefonNo.Text) And txt_TelefonNo.Text <> "") Then
            strMsg &= myDictionary("Phonenumber#") & vbCrLf
        End If


        ' Any collected label blocks the save and keeps the form open for correction.
        If strMsg <> "" Then
            MessageBox.Show("-------------------" & vbCrLf & strMsg & "-------------------" & vbCrLf & myDictionary("Fields above are missing or incorrect"), CType(myDictionary("Warning!"), String), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Else
            oc = New OdbcCommand("UPDATE pb_item SET pb_name = ?, pb_lastname = ?, pb_company = ?, pb_phonenumber = ? WHERE id = " & Me.Tag, oc1)
            ' ODBC binds ? placeholders by position, not by parameter name, so these Adds must
            ' stay in the same order as the SET list.
            oc.Parameters.Add(New OdbcParameter("pb_name", txt_Isim.Text))
            oc.Parameters.Add(New OdbcParameter("pb_lastname", txt_Soyad.Text))
            oc.Parameters.Add(New OdbcParameter("pb_company", txt_Sirket.Text))
            oc.Parameters.Add(New OdbcParameter("pb_phonenumber", txt_TelefonNo.Text))

            Try
                oc.ExecuteNonQuery()

            Catch ex As Exception
                ErrorHandler(ex, "frm_RehberDuzenleme->btn_Kaydet_Click")

                MessageBox.Show(myDictionary("An Error Occured While Updating A Record") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & ex.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            ' Runs after both success and failure, so a failed update still closes the form once
            ' the error message is dismissed.
            Me.Close()
        End If

    End Sub

    Private Sub btn_Temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Temizle.Click
        ' Undo discards edits by reloading the stored row, not by restoring the strFirst values.
        Call InitForm()
    End Sub

    Private Sub InitForm()
        Dim oc As OdbcCommand
        Dim oda As OdbcDataReader

        oc = New OdbcCommand("SELECT * FROM pb_item WHERE id = " & Me.Tag, oc1)
        oda = oc.ExecuteReader

        ' If no row matches, the text boxes and strRehber fields keep their current contents.
        If oda.Read Then
            txt_Isim.Text = CType(oda("pb_name"), String)
            txt_Soyad.Text = CType(oda("pb_lastname"), String)
            txt_Sirket.Text = CType(oda("pb_company"), String)
            txt_TelefonNo.Text = CType(oda("pb_phonenumber"), String)

            strRehberIsim = txt_Isim.Text
            strRehberSoyad = txt_Soyad.Text
            strRehberSirket = txt_Sirket.Text
            strRehberTelefonNo = txt_TelefonNo.Text
        End If

        oda.Close()

        txt_Isim.Focus()

        oda = Nothing
    End Sub

    ' Resource Resolver
    Private Function GetResource(ByVal strFileName As String) As IO.Stream
        Dim _assembly As System.Reflection.Assembly = Me.GetType.Assembly
        Dim resfilename As String
        ' Manifest resource names carry the assembly name as a prefix. For example, assembly "My
        ' App" with "logo.png" gives "My_App.logo.png". The match is exact, and Nothing is
        ' returned when no name matches.
        strFileName = _assembly.GetName.Name.Replace(" ", "_") & "." & strFileName
        For Each resfilename In _assembly.GetManifestResourceNames()
            If resfilename = strFileName Then
                Return _assembly.GetManifestResourceStream(resfilename)
            End If
        Next
        Return Nothing
    End Function

    Private Sub SetLanguage()
        ' Captions come from the shared myDictionary lookup, and the field labels get a " :"
        ' suffix.
        Me.Text = CType(myDictionary("Edit Phonebook"), String)
        lbl_Isim.Text = myDictionary("First Name") & " :"
        lbl_Soyad.Text = myDictionary("Last Name") & " :"
        lbl_Sirket.Text = myDictionary("Company") & " :"
        lbl_TelefonNo.Text = myDictionary("Phonenumber#") & " :"
        btn_Close.Text = CType(myDictionary("Close"), String)
        btn_Temizle.Text = CType(myDictionary("Undo"), String)
        btn_Kaydet.Text = CType(myDictionary("Save"), String)
    End Sub

End Class
