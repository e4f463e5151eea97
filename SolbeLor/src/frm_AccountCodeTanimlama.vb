' Adds a new account code to acc_main and can link it to one user through usr_accountcode. On
' load, captions are translated through myDictionary, then the user combo is filled from
' dtsKullanicilar with a "-None-" entry (id 0) at the top. Saving validates the code and checks it
' for duplicates against dtsAccountCodelar. It then inserts the code and reloads that dataset to
' learn the new row's id, and only then writes the user link if a real user was picked. Choosing a
' user swaps the shown picture, falling back to imgKullaniciNopic.
Option Explicit On 

Imports System.ComponentModel
Imports Microsoft.Data.Odbc
Imports System.IO
Imports System.Reflection
Imports System.Resources

Public Class frm_AccountCodeTanimlama
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frm_AccountCodeTanimlama_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetLanguage()
        InitForm()
    End Sub

#Region "Buttons"

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Private Sub btn_Kaydet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Kaydet.Click
        Dim StrErrors As String = ""
        ' And (not AndAlso) evaluates both checks; the code must pass AlphanumericCheck and be
        ' non-empty, otherwise its field name is added to the error list shown below.
        If Not (AlphanumericCheck(txt_AccountCode.Text) And (txt_AccountCode.Text <> "")) Then
            StrErrors = StrErrors & myDictionary.Item("Account Code Number") & vbNewLine
        End If
        If StrErrors <> "" Then
            MessageBox.Show("-------------------" & vbCrLf & StrErrors & "-------------------" & vbCrLf & myDictionary.Item("Fields above are missing or incorrect"), myDictionary.Item("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' Find on a view sorted by accountcode returns the row index or -1; the code is compared
        ' as typed, while the insert stores the trimmed text.
        Dim dvwAccountCodeKontrol As New DataView(dtsAccountCodelar.Tables(0))
        dvwAccountCodeKontrol.Sort = "accountcode"
        If dvwAccountCodeKontrol.Find(txt_AccountCode.Text) >= 0 Then
            MessageBox.Show("""" & txt_AccountCode.Text & """ " & myDictionary.Item("Account code already exists"), myDictionary.Item("Warning!"), MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        ' The "-None-" entry carries ItemData 0, so choosing it skips the user link further down.
        Dim intUsr_ID As Integer = CType(cmb_Kullanici.SelectedItem, clsItemData).ItemData
        Dim intAcc_ID, intUsrAcc_ID As Integer

        ' ODBC binds "?" placeholders by position, so the parameter name given here plays no part
        ' in matching.
        Dim objInsert As New OdbcCommand("INSERT INTO acc_main (accountcode) VALUES (?)", oc1)
        objInsert.Parameters.Add(New OdbcParameter("accountcode", Trim(txt_AccountCode.Text)))
        Try
            objInsert.ExecuteNonQuery()
        Catch myException As Exception
            ErrorHandler(myException, "frm_AccountCodeTanimlama->btn_Kaydet_Click")
            MessageBox.Show(myDictionary.Item("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary.Item("Error Message:") & vbNewLine & myException.Message, myDictionary.Item("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Stop)
            dvwAccountCodeKontrol = Nothing
            Exit Sub
        End Try
        ' The reload brings the new row and its database-assigned id into dtsAccountCodelar, which
        ' the link insert below reads; without it Find would not see the new code.
        InitDataSet_AccountCodelar()

        If intUsr_ID > 0 Then
            dvwAccountCodeKontrol = New DataView(dtsAccountCodelar.Tables(0))
            dvwAccountCodeKontrol.Sort = "accountcode"
            intAcc_ID = dvwAccountCodeKontrol.Item(dvwAccountCodeKontrol.Find(txt_AccountCode.Text))("id")
            ' Both values are integers, joined straight into the SQL text.
            objInsert = New OdbcCommand("INSERT INTO usr_accountcode (usr_id, acc_id) VALUES (" & intUsr_ID & ", " & intAcc_ID & ")", oc1)
            Try
                objInsert.ExecuteNonQuery()
            Catch myException As Exception
                ErrorHandler(myException, "frm_AccountCodeTanimlama->btn_Kaydet_Click")
                MessageBox.Show(myDictionary.Item("An Error Occured While Inserting A Record") & vbNewLine & vbNewLine & myDictionary.Item("Error Message:") & vbNewLine & myException.Message, myDictionary.Item("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Stop)
            End Try
            InitDataSet_KullaniciAccountCode()
        End If

        MessageBox.Show("""" & txt_AccountCode.Text & """ " & myDictionary.Item("Account code successfully saved"), myDictionary.Item("Information"), MessageBoxButtons.OK, MessageBoxIcon.Information)

        InitForm()
        ' Both flags are raised only on the success path, after the form has been reset.
        blnInsertAccountCode = True
        blnInsertUser = True
        dvwAccountCodeKontrol = Nothing
    End Sub

    Private Sub btn_Temizle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Temizle.Click
        InitForm()
    End Sub

#End Region

    Private Sub cmb_Kullanici_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_Kullanici.SelectedIndexChanged
        Dim newC As ComboBox = CType(sender, ComboBox)

        ' For "-None-" (id 0), Find matches no user row, returns -1 and the default picture is
        ' shown.
        Dim intUser As Integer = CType(newC.SelectedItem, clsItemData).ItemData
        Dim dvwKullanicilar As New DataView(dtsKullanicilar.Tables(0))
        dvwKullanicilar.Sort = "id"

        Dim intRow As Integer = dvwKullanicilar.Find(intUser)
        ' The current image is kept so DisposeReplacedPicture can deal with it after the new one
        ' is assigned.
        Dim imgOnceki As Image = pic_KullaniciResmi.Image
        If Not intRow = -1 Then
            ' A blank picture name and a name whose file is missing under strPictureFolder both
            ' end in the default picture.
            If dvwKullanicilar.Item(intRow)("usr_picture") <> "" Then
                Dim Profile As String = strPictureFolder & dvwKullanicilar.Item(intRow)("usr_picture")
                If File.Exists(Profile) = True Then
                    pic_KullaniciResmi.Image = Image.FromFile(Profile)
                Else
                    pic_KullaniciResmi.Image = imgKullaniciNopic
                End If
            Else
                pic_KullaniciResmi.Image = imgKullaniciNopic
            End If
        Else
            pic_KullaniciResmi.Image = imgKullaniciNopic
        End If
        DisposeReplacedPicture(imgOnceki, pic_KullaniciResmi)
        dvwKullanicilar = Nothing
    End Sub

    ''' <summary>
    ''' Resets the form to its starting state; used on load, after each successful save and by the
    ''' undo button, so the user list is rebuilt from the dataset every time.
    ''' </summary>
    Private Sub InitForm()
        Dim dvwKullanicilar As New DataView(dtsKullanicilar.Tables(0))

        pic_KullaniciResmi.Image = imgKullaniciNopic
        txt_AccountCode.Text = ""
        Dim Counter As Integer
        With cmb_Kullanici
            .Items.Clear()
            .Items.Add(New clsItemData(myDictionary.Item("-None-"), "0"))
            dvwKullanicilar.Sort = "usr_name, usr_lastname"
            For Counter = 0 To dvwKullanicilar.Count - 1
                .Items.Add(New clsItemData(dvwKullanicilar.Item(Counter)("usr_name") & " " & dvwKullanicilar.Item(Counter)("usr_lastname"), dvwKullanicilar.Item(Counter)("id")))
            Next
        End With
        ' The list always holds at least "-None-", so index 0 is selected, which raises
        ' SelectedIndexChanged and sets the default picture again.
        If cmb_Kullanici.Items.Count > 0 Then cmb_Kullanici.SelectedIndex = 0

        txt_AccountCode.Focus()
        dvwKullanicilar = Nothing
    End Sub

    ''' <summary>
    ''' Manifest resource names are the assembly name with spaces turned to underscores, a dot, then
    ''' the file name; for an assembly "My App" and "a.png" the search key is "My_App.a.png". If no
    ''' name matches, the result is Nothing.
    ''' </summary>
    Private Function GetResource(ByVal strFileName As String) As Stream
        Dim objStream As Stream
        Dim myAssembly As [Assembly] = Me.GetType().Assembly

        strFileName = myAssembly.GetName().Name.Replace(" ", "_") & "." & strFileName

        Dim myResources As String() = myAssembly.GetManifestResourceNames()
        For Each Resource As String In myResources
            If Resource = strFileName Then
                objStream = myAssembly.GetManifestResourceStream(Resource)
                Exit For
            End If
        Next
        Return objStream
    End Function

    Private Sub SetLanguage()
        '------------------------------------------------------------------------------
        'DESCRIPTION ==== This Subroutine For Language Settings Of The Form
        '------------------------------------------------------------------------------
        Me.Text = myDictionary.Item("Define Account Code")
        ' The translated text gets " :" appended so each label reads as a field prompt.
        lbl_AccountCode.Text = myDictionary.Item("Account Code") & " :"
        lbl_Kullanici.Text = myDictionary.Item("User") & " :"
        btn_Close.Text = myDictionary.Item("Close")
        btn_Kaydet.Text = myDictionary.Item("Save")
        btn_Temizle.Text = myDictionary.Item("Undo")
    End Sub

End Class
