' Edits one user's record (name, last name, e-mail, picture, linked extensions, account codes and
' department), with the user id taken from the form's Tag. On load the form applies its localized
' texts, InitForm fills the controls from the shared datasets and the database, and the values it
' read are copied once into the First* snapshot fields. Saving checks the input, stores the
' picture file, updates usr_main and replaces the user's rows in the three link tables, reloading
' each shared dataset as it goes. When the form closes, the reloaded data is compared with the
' load-time snapshot, and any difference raises the shared update flags.
Imports Microsoft.Data.Odbc

Public Class frm_KullaniciDuzenleme
    Inherits System.Windows.Forms.Form

#Region " Windows Forms Designer generated code "

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

#End Region

#Region " Form Variables "
	Private strUser As String = ""
	''' <summary>
	''' Key for every lookup and SQL statement in the form. InitForm sets it from Me.Tag on each
	''' call.
	''' </summary>
	Private intUserID As Integer = 0
	''' <summary>
	''' Full path of the picture now shown, or "" when the placeholder image is used. It is set by
	''' KullaniciResmiDegistir and cleared by Delete Picture.
	''' </summary>
	Private strUserPicture As String = ""
	''' <summary>
	''' The values InitForm read for the user. They are refreshed on every InitForm call, while the
	''' First* fields below are not.
	''' </summary>
	Private strUserName As String = ""
	Private strUserLastName As String = ""
	Private strUserEmail As String = ""
	''' <summary>
	''' These arrays are filled by ReDim only when the user has at least one link row, so Nothing
	''' means the user had no links when they were read.
	''' </summary>
	Private intUserInternalID() As Integer
	Private intUserAccountCodeID() As Integer
	Private intDepartmanId As Integer = 0

	''' <summary>
	''' Snapshot taken once in the Load handler. The Closed handler compares the datasets against
	''' these values, so a save or an Undo does not move the baseline.
	''' </summary>
	Private strFirstUserPicture As String = ""
	Private strFirstUserName As String = ""
	Private strFirstUserLastName As String = ""
	Private strFirstUserEmail As String = ""
	Private intFirstUserInternalID() As Integer
	Private intFirstUserAccountCodeID() As Integer
	Private intFirstDepartmanId As Integer = 0

#End Region

#Region " Private Sub frm_KullaniciDuzenleme_Load "

	Private Sub frm_KullaniciDuzenleme_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
		SetLanguage()

		' InitForm must run before the snapshot below, because it is what fills the strUser*,
		' intUser* and intDepartmanId fields.
		InitForm()

		strFirstUserPicture = strUserPicture
		strFirstUserName = strUserName
		strFirstUserLastName = strUserLastName
		strFirstUserEmail = strUserEmail
		' The array reference is shared here, not copied. InitForm's ReDim later creates a new
		' array, so the snapshot keeps the load-time array.
		intFirstUserInternalID = intUserInternalID
		intFirstUserAccountCodeID = intUserAccountCodeID
		intFirstDepartmanId = intDepartmanId

	End Sub

#End Region

#Region " Private Sub frm_KullaniciDuzenleme_Closed "

	''' <summary>
	''' Finds out whether this user's data changed while the form was open, whether by a save here
	''' or by Delete Picture. It compares the fields, the extension set and the account-code set in
	''' the shared datasets with the load-time snapshot. Any difference raises the shared flags
	''' blnUpdateUser and blnUpdateDepartment.
	''' </summary>
	Private Sub frm_KullaniciDuzenleme_Closed(sender As System.Object, e As System.EventArgs) Handles MyBase.Closed
		Dim intCounter As Integer

		Dim dvDahililer As New DataView(dtsDahililer.Tables(0))
		Dim dvKullanicilar As New DataView(dtsKullanicilar.Tables(0))
		Dim dvKullaniciDahili As New DataView(dtsKullaniciDahili.Tables(0))
		Dim dvKullaniciAccountCode As New DataView(dtsKullaniciAccountCode.Tables(0))
		Dim dvKullaniciDepartman As New DataView(dtsKullaniciDepartman.Tables(0))

		Dim blnDataStill As Boolean = False
		Dim blnDataAssoc1 As Boolean = True
		Dim blnDataAssoc2 As Boolean = True

		Dim strOriginalPicture As String

		Dim objReturn, objReturn2 As Object

		dvKullanicilar.Sort = "id"
		' DataView.Find searches on the Sort key, so Sort must be set first. It returns the row
		' index, or -1.
		Dim intKullanicilarIDX As Integer = dvKullanicilar.Find(intUserID)
		Dim intDepartmanlarIDX As Integer
		Dim intUserDepartmanID As Integer
		Dim intTempId() As Integer
		dvKullaniciDepartman.Sort = "usr_id"
		' A user without a department row counts as department 0, the same value InitForm records
		' for the "-None-" item.
		intDepartmanlarIDX = dvKullaniciDepartman.Find(intUserID)

		If intDepartmanlarIDX <> -1 Then
			intUserDepartmanID = CType(dvKullaniciDepartman(intDepartmanlarIDX)("dep_id"), Integer)
		Else
			intUserDepartmanID = 0
		End If
		' usr_picture holds only the file name, while the snapshot holds the full path, so the
		' folder is stripped. "C:\pics\a.jpg" gives "a.jpg". A value without a separator is kept
		' whole, because LastIndexOf returns -1 and the substring starts at 0.
		strOriginalPicture = strFirstUserPicture.Substring(strFirstUserPicture.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)

		' Every part is evaluated, since And does not short-circuit. A mismatch in any single
		' column or in the department leaves blnDataStill False.
		If dvKullanicilar(intKullanicilarIDX)("usr_name") = strFirstUserName And dvKullanicilar(intKullanicilarIDX)("usr_lastname") = strFirstUserLastName And dvKullanicilar(intKullanicilarIDX)("usr_email") = strFirstUserEmail And dvKullanicilar(intKullanicilarIDX)("usr_picture") = strOriginalPicture And intUserDepartmanID = intFirstDepartmanId Then
			blnDataStill = True
		End If

		'-- Kullanıcı Dahili Result --'
		dvKullaniciDahili.Sort = "usr_id"
		' FindRows returns the user's matching rows. objReturn is only assigned when a row exists,
		' so Nothing stands for "no links", just as a Nothing snapshot array does.
		If dvKullaniciDahili.Find(intUserID) <> -1 Then
			objReturn = dvKullaniciDahili.FindRows(intUserID)
		End If

		' Exactly one side empty means the link set changed: for example, no extensions at load
		' but one now.
		If (Not objReturn Is Nothing And intFirstUserInternalID Is Nothing) Or (objReturn Is Nothing And Not intFirstUserInternalID Is Nothing) Then
			blnDataAssoc1 = False
		ElseIf Not ((objReturn Is Nothing) And (intFirstUserInternalID Is Nothing)) Then
			If UBound(objReturn) <> UBound(intFirstUserInternalID) Then
				blnDataAssoc1 = False
			Else

				ReDim intTempId(UBound(objReturn))

				'Fill temp ID
				For intCounter = 0 To UBound(objReturn)
					intTempId(intCounter) = CType(objReturn(intCounter).item("int_id"), Integer)
				Next

				'sort temp and original control array
				Array.Sort(intTempId)
				' Sorting in place makes the comparison ignore row order. A snapshot {7, 3} and
				' current rows 3 then 7 both become {3, 7} and count as equal.
				Array.Sort(intFirstUserInternalID)

				For intCounter = 0 To UBound(objReturn)
					' The loop does not stop early; one unequal position is enough to clear the
					' flag.
					If intFirstUserInternalID(intCounter) <> intTempId(intCounter) Then
						blnDataAssoc1 = False
					End If
				Next

			End If
		End If

		'-- Kullanıcı AccountCode Result --'
		dvKullaniciAccountCode.Sort = "usr_id"
		If dvKullaniciAccountCode.Find(intUserID) <> -1 Then
			objReturn2 = dvKullaniciAccountCode.FindRows(intUserID)
		End If

		' Same test as for the extensions, applied to the account-code rows and their acc_id
		' values.
		If (Not objReturn2 Is Nothing And intFirstUserAccountCodeID Is Nothing) Or (objReturn2 Is Nothing And Not intFirstUserAccountCodeID Is Nothing) Then
			blnDataAssoc2 = False
		ElseIf Not ((objReturn2 Is Nothing) And (intFirstUserAccountCodeID Is Nothing)) Then
			If UBound(objReturn2) <> UBound(intFirstUserAccountCodeID) Then
				blnDataAssoc2 = False
			Else

				ReDim intTempId(UBound(objReturn2))

				'Fill temp ID
				For intCounter = 0 To UBound(objReturn2)
					intTempId(intCounter) = CType(objReturn2(intCounter).item("acc_id"), Integer)
				Next

				'sort temp and original control array
				Array.Sort(intTempId)
				Array.Sort(intFirstUserAccountCodeID)

				For intCounter = 0 To UBound(objReturn2)
					If intFirstUserAccountCodeID(intCounter) <> intTempId(intCounter) Then
						blnDataAssoc2 = False
					End If
				Next

			End If
		End If

		' This form only ever sets these shared flags to True, and only when something differs.
		If Not (blnDataStill And blnDataAssoc1 And blnDataAssoc2) Then
			blnUpdateUser = True
			blnUpdateDepartment = True
		End If

		dvDahililer = Nothing
		dvKullaniciAccountCode = Nothing
		dvKullaniciDahili = Nothing
		dvKullaniciDepartman = Nothing
		dvKullanicilar = Nothing

	End Sub

#End Region

#Region " Private Sub btn_Close_Click "

	Private Sub btn_Close_Click(sender As System.Object, e As System.EventArgs) Handles btn_Close.Click
		' Closing raises the Closed event, which runs the change comparison against the snapshot.
		Me.Close()
	End Sub

#End Region

#Region " Private Sub btn_Kaydet_Click "

	''' <summary>
	''' Saves the form in a fixed order: validation, picture file, usr_main update, then
	''' delete-and-reinsert for extensions, account codes and department. The matching shared
	''' dataset is reloaded after each step. Any error shows a message and exits the handler, and
	''' the steps already done stay in effect.
	''' </summary>
	Private Sub btn_Kaydet_Click(sender As System.Object, e As System.EventArgs) Handles btn_Kaydet.Click
		Dim dvKullanicilar As DataView
		Dim intCounter, intCounter2, intDahiliID, intAccountCodeID, intDepartmanID As Integer
		Dim strRecordPicture As String
		Dim strErrorMessage As String = ""
		Dim strSourceFolder, strFilename As String
		Dim oc1Command As OdbcCommand
		Dim ErrorException, ErrorException2, ErrorException3, ErrorException4, ErrorException5, ErrorException6, ErrorException7, ErrorException8 As System.Exception

		'Check intity of data
		If Not (AlphanumericCheck(txt_Isim.Text) And Not txt_Isim.Text = "") Then strErrorMessage = strErrorMessage & CType(myDictionary("First Name"), String) & ControlChars.NewLine
		If Not AlphanumericCheck(txt_Soyad.Text) Then strErrorMessage = strErrorMessage & CType(myDictionary("Last Name"), String) & ControlChars.NewLine
		If Not txt_Email.Text = "" And Not EmailCheck(txt_Email.Text) Then strErrorMessage = strErrorMessage & CType(myDictionary("E-Mail"), String) & ControlChars.NewLine

		'show message if any error message exists
		If Not strErrorMessage = "" Then
			MessageBox.Show("-------------------" & ControlChars.NewLine & strErrorMessage & "-------------------" & ControlChars.NewLine & CType(myDictionary("Fields above are missing or incorrect"), String), CType(myDictionary("Warning!"), String), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
			Exit Sub
		End If

		'--- Resim Dosyası İşlemleri Başlangıç ---'
		If ofd_Resim.FileName.Length > 0 And Not ofd_Resim.FileName.ToLower = strUserPicture.ToLower Then
			' The path is split at its last separator. "D:\img\me.jpg" gives the folder "D:\img\"
			' and the name "me.jpg".
			strSourceFolder = ofd_Resim.FileName.Substring(0, ofd_Resim.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar)) & IO.Path.DirectorySeparatorChar
			strFilename = ofd_Resim.FileName.Substring(ofd_Resim.FileName.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)

			' A file picked from the picture folder itself is already in place and is not written
			' again.
			If Not strSourceFolder.ToLower = strPictureFolder.ToLower Then
				'if same file name then ask is did they want to overwrite the file or not
				If System.IO.File.Exists(strPictureFolder & strFilename) Then
					' Answering No aborts the whole save before anything reaches the database.
					If MessageBox.Show("""" & strFilename & """" & ControlChars.NewLine & CType(myDictionary("Are you sure to overwrite this file?"), String), CType(myDictionary("Warning!"), String), MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = DialogResult.No Then
						MessageBox.Show(CType(myDictionary("Please choose a different file or use the application's picture folder"), String), CType(myDictionary("Information"), String), MessageBoxButtons.OK, MessageBoxIcon.Information)
						Exit Sub
					End If
				End If

				'copy the file
				Try
					' The image shown in the picture box is written under the chosen name, rather
					' than the source file being copied.
					pic_KullaniciResmi.Image.Save(strPictureFolder & strFilename)
				Catch ErrorException8
					ErrorHandler(ErrorException8, "frm_KullaniciDuzenleme->btn_Kaydet_Click")
					MessageBox.Show(CType(myDictionary("An Error Occured While Saving The Picture"), String) & ControlChars.NewLine & ControlChars.NewLine & CType(myDictionary("Error Message:"), String) & ControlChars.NewLine & ErrorException8.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
					Exit Sub
				End Try
			End If

			strRecordPicture = strFilename
		Else
			strRecordPicture = ""
		End If

		' With no new file, or the same file, the current picture name is kept. After
		' "Delete Picture" that name is "", which clears the column.
		If ofd_Resim.FileName.Length = 0 Or ofd_Resim.FileName.ToLower = strUserPicture.ToLower Then
			strRecordPicture = strUserPicture
		End If

		' The column stores a bare file name, so any folder the current path carries is stripped.
		If strRecordPicture.LastIndexOf(IO.Path.DirectorySeparatorChar) >= 0 Then
			strRecordPicture = strRecordPicture.Substring(strRecordPicture.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)
		End If
		'--- Resim Dosyası İşlemleri Son ---'

		oc1Command = New OdbcCommand("UPDATE usr_main SET usr_name = ?, usr_lastname = ?, usr_email = ?, usr_picture = ? WHERE id = ?", oc1)
		oc1Command.Parameters.Add(New OdbcParameter("@usr_name", Trim(txt_Isim.Text)))
		oc1Command.Parameters.Add(New OdbcParameter("@usr_lastname", Trim(txt_Soyad.Text)))
		oc1Command.Parameters.Add(New OdbcParameter("@usr_email", Trim(txt_Email.Text)))
		oc1Command.Parameters.Add(New OdbcParameter("@usr_picture", strRecordPicture))
		oc1Command.Parameters.Add(New OdbcParameter("@id", intUserID))
		Try
			oc1Command.ExecuteNonQuery()
		Catch ErrorException
			ErrorHandler(ErrorException, "frm_KullaniciDuzenleme->btn_Kaydet_Click")
			MessageBox.Show(CType(myDictionary("An Error Occured While Updating A Record"), String) & ControlChars.NewLine & ControlChars.NewLine & CType(myDictionary("Error Message:"), String) & ControlChars.NewLine & ErrorException.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End Try

		' Reloading keeps the shared users dataset in step with the database for InitForm and the
		' Closed comparison.
		InitDataSet_Kullanicilar()

		'----- Delete Old records

		oc1Command = New OdbcCommand("DELETE FROM usr_internal WHERE usr_id = " & intUserID, oc1)
		Try
			oc1Command.ExecuteNonQuery()
		Catch ErrorException2
			ErrorHandler(ErrorException2, "frm_KullaniciDuzenleme->btn_Kaydet_Click")
			MessageBox.Show(CType(myDictionary("An Error Occured While Deleting A Record"), String) & ControlChars.NewLine & ControlChars.NewLine & CType(myDictionary("Error Message:"), String) & ControlChars.NewLine & ErrorException2.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End Try

		'insert dahili
		For intCounter = 0 To clb_Dahililer.CheckedItems.Count - 1
			' ItemData holds the id as a string, as InitForm stored it, and is converted back to
			' Integer.
			intDahiliID = CType(CType(clb_Dahililer.CheckedItems(intCounter), clsItemData).ItemData, Integer)

			oc1Command = New OdbcCommand("INSERT INTO usr_internal (usr_id, int_id) VALUES (" & intUserID & ", " & intDahiliID & ")", oc1)
			Try
				oc1Command.ExecuteNonQuery()
			Catch ErrorException3
				ErrorHandler(ErrorException3, "frm_KullaniciDuzenleme->btn_Kaydet_Click")
				MessageBox.Show(CType(myDictionary("An Error Occured While Inserting A Record"), String) & ControlChars.NewLine & ControlChars.NewLine & CType(myDictionary("Error Message:"), String) & ControlChars.NewLine & ErrorException3.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End Try
		Next

		InitDataSet_KullaniciDahili()

		oc1Command = New OdbcCommand("DELETE FROM usr_accountcode WHERE usr_id = " & intUserID, oc1)
		Try
			oc1Command.ExecuteNonQuery()
		Catch ErrorException4
			ErrorHandler(ErrorException4, "frm_KullaniciDuzenleme->btn_Kaydet_Click")
			MessageBox.Show(CType(myDictionary("An Error Occured While Deleting A Record"), String) & ControlChars.NewLine & ControlChars.NewLine & CType(myDictionary("Error Message:"), String) & ControlChars.NewLine & ErrorException4.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End Try

		For intCounter = 0 To clb_Accountcodes.CheckedItems.Count - 1
			intAccountCodeID = CType(CType(clb_Accountcodes.CheckedItems(intCounter), clsItemData).ItemData, Integer)
			oc1Command = New OdbcCommand("INSERT INTO usr_accountcode (usr_id, acc_id) VALUES (" & intUserID & ", " & intAccountCodeID & ")", oc1)
			Try
				oc1Command.ExecuteNonQuery()
			Catch ErrorException5
				ErrorHandler(ErrorException5, "frm_KullaniciDuzenleme->btn_Kaydet_Click")
				MessageBox.Show(CType(myDictionary("An Error Occured While Inserting A Record"), String) & ControlChars.NewLine & ControlChars.NewLine & CType(myDictionary("Error Message:"), String) & ControlChars.NewLine & ErrorException5.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End Try
		Next

		InitDataSet_KullaniciAccountCode()

		oc1Command = New OdbcCommand("DELETE FROM usr_department WHERE usr_id = " & intUserID, oc1)
		Try
			oc1Command.ExecuteNonQuery()
		Catch ErrorException6
			ErrorHandler(ErrorException6, "frm_KullaniciDuzenleme->btn_Kaydet_Click")
			MessageBox.Show(CType(myDictionary("An Error Occured While Deleting A Record"), String) & ControlChars.NewLine & ControlChars.NewLine & CType(myDictionary("Error Message:"), String) & ControlChars.NewLine & ErrorException6.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End Try

		' After InitForm the combo always has a selection. Index 0 is "-None-" with value 0, and
		' that value skips the insert, so the user ends up with no department row.
		intDepartmanID = CType(CType(cmb_Departman.Items(cmb_Departman.SelectedIndex), clsItemData).ItemData, Integer)

		If intDepartmanID > 0 Then
			oc1Command = New OdbcCommand("INSERT INTO usr_department (usr_id, dep_id) VALUES (" & intUserID & ", " & intDepartmanID & ")", oc1)
			Try
				oc1Command.ExecuteNonQuery()
			Catch ErrorException7
				ErrorHandler(ErrorException7, "frm_KullaniciDuzenleme->btn_Kaydet_Click")
				MessageBox.Show(CType(myDictionary("An Error Occured While Inserting A Record"), String) & ControlChars.NewLine & ControlChars.NewLine & CType(myDictionary("Error Message:"), String) & ControlChars.NewLine & ErrorException7.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End Try
		End If

		InitDataSet_KullaniciDepartman()

		MessageBox.Show(CType(myDictionary("Changes are successfully saved"), String), CType(myDictionary("Information"), String), MessageBoxButtons.OK, MessageBoxIcon.Information)
		' Clearing the chosen file stops the next save from treating the same file as new again.
		' InitForm then redisplays the data from the refreshed datasets.
		ofd_Resim.FileName = ""

		InitForm()

		dvKullanicilar = Nothing

	End Sub

#End Region

#Region " Private Sub btn_Temizle_Click "

	''' <summary>
	''' Undo drops unsaved edits, including a picked but unsaved picture, by reloading every control
	''' from the shared datasets.
	''' </summary>
	Private Sub btn_Temizle_Click(sender As System.Object, e As System.EventArgs) Handles btn_Temizle.Click
		ofd_Resim.FileName = ""
		InitForm()

	End Sub

#End Region

#Region " Private Sub llb_DeletePicture_LinkClicked "

	Private Sub llb_DeletePicture_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_DeletePicture.LinkClicked
		' Clears the current name and the snapshot, so the next save writes an empty picture name.
		' The update flag is raised at once rather than waiting for the close check.
		pic_KullaniciResmi.Image = imgKullaniciNopic
		ofd_Resim.FileName = ""
		strUserPicture = ""
		strFirstUserPicture = ""
		blnUpdateUser = True
	End Sub

#End Region

#Region " Private Sub pic_KullaniciResmi_Click "

	''' <summary>
	''' Picking a file only previews it. The dialog's FileName is the only record of the pending
	''' choice, and the save handler reads it from there.
	''' </summary>
	Private Sub pic_KullaniciResmi_Click(sender As System.Object, e As System.EventArgs) Handles pic_KullaniciResmi.Click
		Dim objImage As System.Drawing.Image

		If ofd_Resim.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
			Try
				objImage = LoadPictureFile(ofd_Resim.FileName)
			Catch ErrorException As System.Exception
				ErrorHandler(ErrorException, "frm_KullaniciDuzenleme->pic_KullaniciResmi_Click")
				MessageBox.Show(CType(myDictionary("An Error Occured While Loading The Picture"), String) & ControlChars.NewLine & ControlChars.NewLine & CType(myDictionary("Error Message:"), String) & ControlChars.NewLine & ErrorException.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End Try
			pic_KullaniciResmi.Image = objImage
		End If

	End Sub

#End Region

#Region " Private Sub InitForm "

	''' <summary>
	''' Fills every control for the user whose id is in Me.Tag and records the values read into the
	''' intUser*, strUser* and intDepartmanId fields. Each list shows the user's own links first,
	''' checked, followed by the unchecked items not linked to anyone.
	''' </summary>
	Private Sub InitForm()
		Dim intCounter, intKullanicilarIDX, intReturn, intReturn2, intUserDepartmanID, intDepartmanlarIDX As Integer
		Dim objReturn As Object
		Dim strDahiliNo, strAccountCode As String
		Dim dvKullanicilar As New DataView(dtsKullanicilar.Tables(0))
		Dim dvKullaniciDahili As New DataView(dtsKullaniciDahili.Tables(0))
		Dim dvKullaniciAccountCode As New DataView(dtsKullaniciAccountCode.Tables(0))
		Dim dvKullaniciDepartman As New DataView(dtsKullaniciDepartman.Tables(0))
		Dim dvDahililer As New DataView(dtsDahililer.Tables(0))
		Dim dvAccountCodelar As New DataView(dtsAccountCodelar.Tables(0))
		Dim dvDepartmanlar As New DataView(dtsDepartmanlar.Tables(0))
		Dim cboActions As ComboBox
		Dim clbCheckedListBox As CheckedListBox
		Dim objReader As OdbcDataReader
		Dim oc1Command As OdbcCommand

		' Tag must hold the user id before the form is shown.
		intUserID = CType(Me.Tag, Integer)

		' This runs first because it sets strUserPicture along with the picture box.
		KullaniciResmiDegistir(intUserID)
		dvKullanicilar.Sort = "id"
		intKullanicilarIDX = dvKullanicilar.Find(intUserID)

		txt_Isim.Text = CType(dvKullanicilar(intKullanicilarIDX)("usr_name"), String)
		txt_Soyad.Text = CType(dvKullanicilar(intKullanicilarIDX)("usr_lastname"), String)
		txt_Email.Text = CType(dvKullanicilar(intKullanicilarIDX)("usr_email"), String)

		strUserName = txt_Isim.Text
		strUserLastName = txt_Soyad.Text
		strUserEmail = txt_Email.Text

		clbCheckedListBox = clb_Dahililer
		clbCheckedListBox.Items.Clear()

		dvKullaniciDahili.Sort = "usr_id"
		intReturn = dvKullaniciDahili.Find(intUserID)
		' Find returning -1 means the user has no extensions, so no array is built and no items
		' are checked.
		If intReturn <> -1 Then
			'Checkbox fill and check
			objReturn = dvKullaniciDahili.FindRows(intUserID)
			ReDim intUserInternalID(UBound(objReturn))
			dvDahililer.Sort = "id"
			For intCounter = 0 To UBound(objReturn)
				' The extension number is looked up by int_id in the extensions view, which is
				' sorted by id for that lookup.
				strDahiliNo = CType(dvDahililer(dvDahililer.Find(objReturn(intCounter).item("int_id")))("internal"), String)
				clbCheckedListBox.Items.Add(New clsItemData(strDahiliNo, CType(objReturn(intCounter).item("int_id"), String)))
				' The list was cleared just above, so the index of the item just added equals
				' intCounter.
				clbCheckedListBox.SetItemChecked(intCounter, True)
				intUserInternalID(intCounter) = CType(objReturn(intCounter).item("int_id"), Integer)
			Next
		End If

		' The LEFT JOIN with IS NULL keeps only extensions linked to no user at all, so extensions
		' held by other users are not offered.
		oc1Command = New OdbcCommand("SELECT int_main.id, int_main.internal FROM int_main LEFT JOIN usr_internal ON int_main.id = usr_internal.int_id WHERE usr_internal.int_id IS NULL ORDER BY int_main.internal", oc1)
		objReader = oc1Command.ExecuteReader()

		Do While objReader.Read()
			clbCheckedListBox.Items.Add(New clsItemData(CType(objReader("internal"), String), CType(objReader("id"), String)))
		Loop

		' The reader is closed before the next command runs on the same connection.
		objReader.Close()
		clbCheckedListBox = Nothing

		clbCheckedListBox = clb_Accountcodes
		clbCheckedListBox.Items.Clear()

		dvKullaniciAccountCode.Sort = "usr_id"
		intReturn2 = dvKullaniciAccountCode.Find(intUserID)
		If intReturn2 <> -1 Then
			'Checkbox fill and check
			objReturn = dvKullaniciAccountCode.FindRows(intUserID)
			ReDim intUserAccountCodeID(UBound(objReturn))
			dvAccountCodelar.Sort = "id"
			For intCounter = 0 To UBound(objReturn)
				strAccountCode = CType(dvAccountCodelar(dvAccountCodelar.Find(objReturn(intCounter).item("acc_id")))("accountcode"), String)
				clbCheckedListBox.Items.Add(New clsItemData(strAccountCode, CType(objReturn(intCounter).item("acc_id"), String)))
				clbCheckedListBox.SetItemChecked(intCounter, True)
				intUserAccountCodeID(intCounter) = CType(objReturn(intCounter).item("acc_id"), Integer)
			Next
		End If

		' Same pattern for account codes: only codes linked to no user are listed after the user's
		' own codes.
		oc1Command = New OdbcCommand("SELECT acc_main.id, acc_main.accountcode FROM acc_main LEFT JOIN usr_accountcode ON acc_main.id = usr_accountcode.acc_id WHERE usr_accountcode.acc_id IS NULL ORDER BY acc_main.accountcode", oc1)
		objReader = oc1Command.ExecuteReader()

		Do While objReader.Read()
			clbCheckedListBox.Items.Add(New clsItemData(CType(objReader("accountcode"), String), CType(objReader("id"), String)))
		Loop

		objReader.Close()
		clbCheckedListBox = Nothing

		dvKullaniciDepartman.Sort = "usr_id"
		intDepartmanlarIDX = dvKullaniciDepartman.Find(intUserID)
		If intDepartmanlarIDX <> -1 Then
			intUserDepartmanID = CType(dvKullaniciDepartman(intDepartmanlarIDX)("dep_id"), Integer)
		Else
			intUserDepartmanID = 0
		End If

		cboActions = cmb_Departman
		cboActions.Items.Clear()
		' The "-None-" item with value "0" takes index 0, so every department sits one place
		' further down than its position in the view.
		cboActions.Items.Add(New clsItemData(CType(myDictionary("-None-"), String), "0"))

		' Sorting by name sets the order of the list. With A (id 5) and B (id 2) and a user in
		' department 2, B is at counter 1, so SelectedIndex becomes 2.
		dvDepartmanlar.Sort = "department"
		For intCounter = 0 To dvDepartmanlar.Count - 1
			cboActions.Items.Add(New clsItemData(CType(dvDepartmanlar(intCounter)("department"), String), CType(dvDepartmanlar(intCounter)("id"), String)))

			If intUserDepartmanID = dvDepartmanlar(intCounter)("id") Then
				cboActions.SelectedIndex = intCounter + 1
			End If

		Next

		' If no department matched, for example with id 0 or an id missing from the view, "-None-"
		' is selected.
		If cboActions.SelectedIndex < 0 Then
			cboActions.SelectedIndex = 0
		End If

		' Records the selected department id, 0 for "-None-". The Load handler copies it into the
		' snapshot.
		intDepartmanId = CInt((CType(cboActions.Items(cboActions.SelectedIndex), clsItemData)).ItemData)

		cboActions = Nothing
		txt_Isim.Focus()

		dvAccountCodelar = Nothing
		dvDahililer = Nothing
		dvDepartmanlar = Nothing
		dvKullaniciAccountCode = Nothing
		dvKullaniciDahili = Nothing
		dvKullaniciDepartman = Nothing
		dvKullanicilar = Nothing

	End Sub


#End Region

#Region " Private Sub KullaniciResmiDegistir "

	''' <summary>
	''' Shows the stored picture for the given user and sets strUserPicture to its full path. The
	''' previous image is captured first so it can be passed to DisposeReplacedPicture after the
	''' replacement.
	''' </summary>
	Private Sub KullaniciResmiDegistir(intKullaniciID As Integer)
		Dim intKullanicilarIDX As Integer
		Dim dvKullanicilar As New DataView(dtsKullanicilar.Tables(0))
		Dim strUserPictureFilename As String
		Dim objOldImage As System.Drawing.Image = pic_KullaniciResmi.Image

		dvKullanicilar.Sort = "id"
		intKullanicilarIDX = dvKullanicilar.Find(intKullaniciID)

		If intKullanicilarIDX <> -1 Then
			If dvKullanicilar(intKullanicilarIDX)("usr_picture") <> "" Then
				' strPictureFolder is joined without a separator, so it is expected to end with
				' one, matching the folder form that the save handler compares against.
				strUserPictureFilename = strPictureFolder & dvKullanicilar(intKullanicilarIDX)("usr_picture")
				If System.IO.File.Exists(strUserPictureFilename) Then
					' The file is not kept open. strUserPicture gets the full path. A missing
					' file, an empty name or an unknown user all give "" and the placeholder image.
					pic_KullaniciResmi.Image = LoadPictureFile(strUserPictureFilename)
					strUserPicture = strUserPictureFilename
				Else
					pic_KullaniciResmi.Image = imgKullaniciNopic
					strUserPicture = ""
				End If
			Else
				pic_KullaniciResmi.Image = imgKullaniciNopic
				strUserPicture = ""
			End If
		Else
			pic_KullaniciResmi.Image = imgKullaniciNopic
			strUserPicture = ""
		End If

		DisposeReplacedPicture(objOldImage, pic_KullaniciResmi)

		dvKullanicilar = Nothing
	End Sub

#End Region

#Region " Private Function GetResource "

	Private Function GetResource(strFileName As String) As System.IO.Stream

		Dim objAssembly As System.Reflection.Assembly = Me.GetType().Assembly
		strFileName = objAssembly.GetName().Name.Replace(" ", "_") & "." & strFileName
		Dim res As String
		For Each res In objAssembly.GetManifestResourceNames()
			If res = strFileName Then
				Return objAssembly.GetManifestResourceStream(res)
			End If
		Next
	End Function

#End Region

#Region " Private Sub SetLanguage "

	''' <summary>
	''' Every visible text comes from myDictionary by its English key, and labels get a " :" suffix.
	''' </summary>
	Private Sub SetLanguage()
		Me.Text = CType(myDictionary("Edit User"), String)

		lbl_Isim.Text = CType(myDictionary("First Name"), String) & " :"
		lbl_Soyad.Text = CType(myDictionary("Last Name"), String) & " :"
		lbl_Email.Text = CType(myDictionary("E-Mail"), String) & " :"
		lbl_Dahililer.Text = CType(myDictionary("Extensions"), String) & " :"
		lbl_AccountCodelar.Text = CType(myDictionary("Account Codes"), String) & " :"
		lbl_Departman.Text = CType(myDictionary("Department"), String) & " :"
		lbl_ResimSecim.Text = CType(myDictionary("Browse a picture"), String)
		llb_DeletePicture.Text = CType(myDictionary("Delete Picture"), String)

		btn_Close.Text = CType(myDictionary("Close"), String)
		btn_Temizle.Text = CType(myDictionary("Undo"), String)
		btn_Kaydet.Text = CType(myDictionary("Save"), String)

		' The filter is pairs of description and pattern separated by "|". The first pair limits
		' the dialog to .bmp, .jpg and .gif files, and the second allows any file.
		ofd_Resim.Filter = CType(myDictionary("Picture Files"), String) & " (*.bmp;*.jpg;*.gif)|*.bmp;*.jpg;*.gif|" & CType(myDictionary("All Files"), String) & " (*.*)|*.*"
		ofd_Resim.Title = CType(myDictionary("Select a Picture"), String)
	End Sub

#End Region

End Class
