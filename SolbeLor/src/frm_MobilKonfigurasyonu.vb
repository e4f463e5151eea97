' Lets a user assign a mobile number to an application user and a billing tariff, and stores that
' assignment across several database tables through the oc1 and oc2 ODBC connections. On load the
' form translates its captions and fills the user list, the tariff list and the number list.
' Selecting a number reads its current assignment and preselects the matching user and tariff.
' Saving looks up the tariff's operator, updates mobile_number, then inserts or updates the
' matching rows in tnk_main, int_main and usr_internal and reloads the lists. Saving while the
' user or tariff list is on its placeholder item clears the number's assignment instead.
Imports Odbc = System.Data.Odbc

Public Class frm_MobilKonfigurasyonu

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' Captions are translated first, then the lists are filled.
    ''' </summary>
    Private Sub frm_MobilKonfigurasyonu_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call SetLanguage()

        Call InitForm()
    End Sub

    ''' <summary>
    ''' Writes the selected number's assignment. Each database step runs even if an earlier one
    ''' failed, because a failure is only logged and shown in a message box.
    ''' </summary>
    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        Dim myInt_ID As Long = 0
        Dim myUser_ID As Long = 0
        Dim myOdbcCommand As Odbc.OdbcCommand
        Dim myOdbcDataReader As Odbc.OdbcDataReader
        Dim myMobileNumber As String
        Dim myOperator_Key As String = ""
        Dim myTariff_Key As String = ""

        ' The number list has no placeholder, so index 0 is a real number. In the user and tariff
        ' lists, index 0 is the "-Select-" placeholder, so a real choice must have an index above
        ' 0. Any other combination goes to the Else branch, which clears the assignment.
        If lst_MobilNumaralar.SelectedIndex >= 0 And clb_Kullanici.SelectedIndex > 0 And clb_UcretTarifesi.SelectedIndex > 0 Then
            myMobileNumber = CType(lst_MobilNumaralar.SelectedItem, clsItemData).ItemData
            Dim myUserName As String = CType(clb_Kullanici.SelectedItem, clsItemData).Name
            myUser_ID = CLng(CType(clb_Kullanici.SelectedItem, clsItemData).ItemData)
            myTariff_Key = CType(clb_UcretTarifesi.SelectedItem, clsItemData).ItemData

            ' The operator is taken from the tariff row, not from the user. If the tariff has no
            ' row or a null operator_key, myOperator_Key stays "" and the check below skips every
            ' write and the list reload without any message.
            myOdbcCommand = New Odbc.OdbcCommand("SELECT operator_key FROM blTariffDescription WHERE tariff_key = ?", oc1)
            myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myTariff_Key))
            myOdbcDataReader = myOdbcCommand.ExecuteReader
            If myOdbcDataReader.Read() Then
                If Not IsDBNull(myOdbcDataReader.Item("operator_key")) Then
                    myOperator_Key = myOdbcDataReader.Item("operator_key").ToString
                End If
            End If
            myOdbcDataReader.Close()

            If myUser_ID > 0 And myTariff_Key <> "" And myOperator_Key <> "" Then
                ' The user ID is a Long and is joined into the SQL text. The other values are
                ' bound as positional "?" parameters.
                myOdbcCommand = New Odbc.OdbcCommand("UPDATE mobile_number SET application_user_id = " & myUser_ID & ", operator_key = ?, tariff_key = ? WHERE number = ?", oc1)
                ' ODBC binds "?" markers by position, so the Parameters.Add calls must follow the
                ' order of the markers in the SQL: operator, tariff, number.
                myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myOperator_Key))
                myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myTariff_Key))
                myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myMobileNumber))
                Try
                    myOdbcCommand.ExecuteNonQuery()
                Catch ex As Exception
                    Call ErrorHandler(ex, "frm_MobilKonfigurasyonu->btn_Kaydet_Click")
                    MessageBox.Show(myDictionary("An Error Occured While Updating A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try

                ' tnk_main is keyed on the number through tnk_trunk. Its row is inserted when
                ' missing and updated otherwise, so saving twice never adds a second row.
                myOdbcCommand = New Odbc.OdbcCommand("SELECT COUNT(*) FROM tnk_main WHERE tnk_trunk = ?", oc1)
                myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myMobileNumber))
                If myOdbcCommand.ExecuteScalar = 0 Then

                    ' The number fills both tnk_trunk and tnk_phonenumber. The name is the user's
                    ' list label followed by " GSM". tnk_minduration is 0, tnk_typeid is 5 and
                    ' billing_type is 0.
                    myOdbcCommand = New Odbc.OdbcCommand("INSERT INTO tnk_main (tnk_trunk, tnk_name, tnk_phonenumber, tnk_minduration, tnk_typeid, tariff_key, billing_type) VALUES (?, ?, ?, 0, 5, ?, 0)", oc1)
                    myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myMobileNumber))
                    myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myUserName & " GSM"))
                    myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myMobileNumber))
                    myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myTariff_Key))
                    Try
                        myOdbcCommand.ExecuteNonQuery()
                    Catch ex As Exception
                        Call ErrorHandler(ex, "frm_MobilKonfigurasyonu->btn_Kaydet_Click")
                        MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                Else
                    ' The update rewrites every column the insert sets except tnk_minduration,
                    ' which keeps its stored value.
                    myOdbcCommand = New Odbc.OdbcCommand("UPDATE tnk_main SET tnk_name = ?, tnk_phonenumber = ?, tnk_typeid = 5, tariff_key = ?, billing_type = 0 WHERE tnk_trunk = ?", oc1)
                    myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myUserName & " GSM"))
                    myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myMobileNumber))
                    myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myTariff_Key))
                    myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myMobileNumber))
                    Try
                        myOdbcCommand.ExecuteNonQuery()
                    Catch ex As Exception
                        Call ErrorHandler(ex, "frm_MobilKonfigurasyonu->btn_Kaydet_Click")
                        MessageBox.Show(myDictionary("An Error Occured While Updating A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If

                ' int_main holds one row per number, and usr_internal links that row's id to the
                ' user.
                myOdbcCommand = New Odbc.OdbcCommand("SELECT COUNT(*) FROM int_main WHERE internal = ?", oc1)
                myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myMobileNumber))
                If myOdbcCommand.ExecuteScalar = 0 Then

                    myOdbcCommand = New Odbc.OdbcCommand("INSERT INTO int_main (internal) VALUES (?)", oc1)
                    myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myMobileNumber))
                    Try
                        myOdbcCommand.ExecuteNonQuery()
                    Catch ex As Exception
                        Call ErrorHandler(ex, "frm_MobilKonfigurasyonu->btn_Kaydet_Click")
                        MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                    ' The new row's id is read back by looking it up by number, because the insert
                    ' itself returns no id.
                    myOdbcCommand = New Odbc.OdbcCommand("SELECT id FROM int_main WHERE internal = ?", oc1)
                    myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myMobileNumber))
                    myInt_ID = CLng(myOdbcCommand.ExecuteScalar)
                    myOdbcCommand = New Odbc.OdbcCommand("INSERT INTO usr_internal (usr_id, int_id) VALUES (" & myUser_ID & ", " & myInt_ID & ")", oc1)
                    Try
                        myOdbcCommand.ExecuteNonQuery()
                    Catch ex As Exception
                        Call ErrorHandler(ex, "frm_MobilKonfigurasyonu->btn_Kaydet_Click")
                        MessageBox.Show(myDictionary("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                Else
                    ' When the int_main row already exists, only usr_id is changed in
                    ' usr_internal. If that int_id has no usr_internal row, the update affects no
                    ' rows and no link is created.
                    myOdbcCommand = New Odbc.OdbcCommand("SELECT id FROM int_main WHERE internal = ?", oc1)
                    myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myMobileNumber))
                    myInt_ID = CLng(myOdbcCommand.ExecuteScalar)
                    myOdbcCommand = New Odbc.OdbcCommand("UPDATE usr_internal SET usr_id = " & myUser_ID & " WHERE int_id = " & myInt_ID, oc1)
                    Try
                        myOdbcCommand.ExecuteNonQuery()
                    Catch ex As Exception
                        Call ErrorHandler(ex, "frm_MobilKonfigurasyonu->btn_Kaydet_Click")
                        MessageBox.Show(myDictionary("An Error Occured While Updating A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End If

                ' All dependent data is reloaded. InitMobileNumbers resets the selection to the
                ' first number, not the one just saved.
                Call InitMobileNumbers()
                Call InitDataSet_Dahililer()
                Call InitDataSet_Hatlar()
                Call InitDataSet_KullaniciDahili()
            End If
        Else
            ' If no number is selected, myMobileNumber stays Nothing and an empty string is bound
            ' instead. Only mobile_number is cleared here; tnk_main, int_main and usr_internal
            ' keep their rows.
            If lst_MobilNumaralar.SelectedIndex >= 0 Then myMobileNumber = CType(lst_MobilNumaralar.SelectedItem, clsItemData).ItemData
            myOdbcCommand = New Odbc.OdbcCommand("UPDATE mobile_number SET application_user_id = 0, operator_key = NULL, tariff_key = NULL WHERE number = ?", oc1)
            myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", If(myMobileNumber, "")))
            Try
                myOdbcCommand.ExecuteNonQuery()
            Catch ex As Exception
                Call ErrorHandler(ex, "frm_MobilKonfigurasyonu->btn_Kaydet_Click")
                MessageBox.Show(myDictionary("An Error Occured While Updating A Record") & vbNewLine & vbNewLine & myDictionary("Error Message:") & vbNewLine & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            Call InitMobileNumbers()
        End If

    End Sub

    Private Sub btn_Kapat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kapat.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Loads the selected number's row and moves the user and tariff lists to match it.
    ''' </summary>
    Private Sub lst_MobilNumaralar_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lst_MobilNumaralar.SelectedIndexChanged
        Dim mySelectedIndex As Integer = lst_MobilNumaralar.SelectedIndex
        Dim myApplicationUserID As Long
        Dim myOdbcCommand As Odbc.OdbcCommand
        Dim myOdbcDataReader As Odbc.OdbcDataReader
        Dim myTariffKey As String
        Dim mySelectedIndexTemp As Integer
        Dim myLowerBound As Integer
        Dim myUpperBound As Integer

        If mySelectedIndex >= 0 Then
            myOdbcCommand = New Odbc.OdbcCommand("SELECT * FROM mobile_number WHERE number = ?", oc1)
            myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", CType(lst_MobilNumaralar.SelectedItem, clsItemData).ItemData))
            myOdbcDataReader = myOdbcCommand.ExecuteReader
            ' Any number of matching rows is handled; when several rows exist, the last row read
            ' decides the selection.
            While myOdbcDataReader.Read
                myApplicationUserID = CType(myOdbcDataReader.Item("application_user_id"), Long)
                If IsDBNull(myOdbcDataReader.Item("tariff_key")) Then
                    myTariffKey = ""
                Else
                    myTariffKey = myOdbcDataReader.Item("tariff_key").ToString
                End If

                ' A user ID of 0 means unassigned, so both lists return to their placeholders.
                If myApplicationUserID = 0 Then
                    clb_Kullanici.SelectedIndex = 0
                    clb_UcretTarifesi.SelectedIndex = 0
                Else
                    myLowerBound = 0
                    myUpperBound = clb_Kullanici.Items.Count - 1
                    ' Every item is compared without stopping early, so the last matching index
                    ' wins. When nothing matches, the list keeps its previous selection. The user
                    ' IDs are compared as numbers after conversion to Double; the tariff keys are
                    ' compared as strings.
                    For mySelectedIndexTemp = myLowerBound To myUpperBound
                        If CType(CType(clb_Kullanici.Items.Item(mySelectedIndexTemp), clsItemData).ItemData, Double) = myApplicationUserID Then clb_Kullanici.SelectedIndex = mySelectedIndexTemp
                    Next

                    myLowerBound = 0
                    myUpperBound = clb_UcretTarifesi.Items.Count - 1
                    For mySelectedIndexTemp = myLowerBound To myUpperBound
                        If CType(clb_UcretTarifesi.Items.Item(mySelectedIndexTemp), clsItemData).ItemData = myTariffKey Then clb_UcretTarifesi.SelectedIndex = mySelectedIndexTemp
                    Next
                End If
            End While
            myOdbcDataReader.Close()
        End If


    End Sub

    ''' <summary>
    ''' Fills the user and tariff lists and then the number list. The order matters: selecting the
    ''' first number runs the selection handler, which needs both other lists filled.
    ''' </summary>
    Private Sub InitForm()
        Dim myOdbcCommand As Odbc.OdbcCommand
        Dim myOdbcDataReader As Odbc.OdbcDataReader
        Dim myIndex As Integer

        With clb_Kullanici
            .Items.Clear()
            ' The placeholder's ItemData is "0", the same value that mobile_number uses for an
            ' unassigned user.
            .Items.Add(New clsItemData(myDictionary("-Select A User-"), "0"))
            ' The LEFT JOIN combined with IS NULL keeps only users who have no usr_department row.
            myOdbcCommand = New Odbc.OdbcCommand("SELECT usr_main.id, usr_main.usr_name, usr_main.usr_lastname FROM usr_main LEFT JOIN usr_department ON usr_main.id = usr_department.usr_id WHERE usr_department.usr_id IS NULL ORDER BY usr_main.usr_name, usr_main.usr_lastname", oc1)
            myOdbcDataReader = myOdbcCommand.ExecuteReader
            While myOdbcDataReader.Read
                .Items.Add(New clsItemData(CType(myOdbcDataReader.Item("usr_name") & " " & myOdbcDataReader.Item("usr_lastname"), String), CType(myOdbcDataReader.Item("id"), String)))
            End While
            myOdbcDataReader.Close()
            .SelectedIndex = 0
        End With

        With clb_UcretTarifesi
            .Items.Clear()
            .Items.Add(New clsItemData(myDictionary("-Select A Tariff-"), ""))
            ' Operator keys and names are first copied into two 1-based Collections and the reader
            ' is closed. The tariff queries below then run on the same oc2 connection without an
            ' open reader.
            Dim myCLB_UcretTarifesiKey As New Collection
            Dim myCLB_UcretTarifesiName As New Collection
            myOdbcCommand = New Odbc.OdbcCommand("SELECT * FROM blOperator ORDER BY name", oc2)
            myOdbcDataReader = myOdbcCommand.ExecuteReader
            While myOdbcDataReader.Read
                myCLB_UcretTarifesiKey.Add(myOdbcDataReader.Item("operator_key").ToString)
                myCLB_UcretTarifesiName.Add(myOdbcDataReader.Item("name"))
            End While
            myOdbcDataReader.Close()
            For myIndex = 1 To myCLB_UcretTarifesiKey.Count
                myOdbcCommand = New Odbc.OdbcCommand("SELECT * FROM blTariffDescription WHERE operator_key = ? ORDER BY name", oc2)
                myOdbcCommand.Parameters.Add(New Odbc.OdbcParameter("?", myCLB_UcretTarifesiKey.Item(myIndex)))
                myOdbcDataReader = myOdbcCommand.ExecuteReader
                While myOdbcDataReader.Read
                    ' Each label reads "operator - tariff", with " (description)" added when the
                    ' description is not empty. For example, an operator "A" with tariff "T" and
                    ' description "D" gives "A - T (D)", while an empty description gives "A - T".
                    ' ItemData holds the tariff_key.
                    .Items.Add(New clsItemData(myCLB_UcretTarifesiName.Item(myIndex) & " - " & myOdbcDataReader.Item("name") & IIf(myOdbcDataReader.Item("description") = "", "", " (" & myOdbcDataReader.Item("description") & ")"), myOdbcDataReader.Item("tariff_key").ToString))
                End While
                myOdbcDataReader.Close()
            Next
            .SelectedIndex = 0
        End With

        Call InitMobileNumbers()
    End Sub

    ''' <summary>
    ''' Lists every mobile number. Rows are sorted by user ID, so numbers with ID 0 come before
    ''' assigned ones with positive IDs.
    ''' </summary>
    Private Sub InitMobileNumbers()
        Dim myOdbcCommand As New Odbc.OdbcCommand("SELECT application_user_id, number FROM mobile_number ORDER BY application_user_id, number", oc2)
        Dim myOdbcDataReader As Odbc.OdbcDataReader = myOdbcCommand.ExecuteReader
        Dim myMobileNumberTemp As String

        With lst_MobilNumaralar
            .Items.Clear()
            While myOdbcDataReader.Read()
                ' Only the displayed text gets the translated "(Unassigned)" suffix. ItemData
                ' keeps the plain number, which the other handlers use in their queries.
                If myOdbcDataReader.Item("application_user_id") = 0 Then
                    myMobileNumberTemp = myOdbcDataReader.Item("number") & " (" & myDictionary("Unassigned") & ")"
                Else
                    myMobileNumberTemp = myOdbcDataReader.Item("number")
                End If
                .Items.Add(New clsItemData(myMobileNumberTemp, CType(myOdbcDataReader.Item("number"), String)))
            End While

            ' Setting SelectedIndex fires the selection handler while this reader is still open.
            ' That handler queries through oc1, not oc2.
            If .Items.Count > 0 Then .SelectedIndex = 0
        End With

        myOdbcDataReader.Close()
    End Sub

    ''' <summary>
    ''' Sets every visible caption through myDictionary so the form follows the current language.
    ''' </summary>
    Private Sub SetLanguage()
        Me.Text = myDictionary("Mobile Configuration")
        grb_MobilKonfigurasyonu.Text = myDictionary("Mobile Configuration")
        lbl_Kullanici.Text = myDictionary("User")
        lbl_MobilNumaralar.Text = myDictionary("Mobile Numbers")

        lbl_UcretTarifesi.Text = myDictionary("Billing")

        btn_Kaydet.Text = myDictionary("Save")
        btn_Kapat.Text = myDictionary("Close")
    End Sub
End Class
