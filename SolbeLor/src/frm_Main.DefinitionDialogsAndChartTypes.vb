' Event handlers of the main form that turn user clicks into state changes and redraws. Radio
' buttons store a selection in form fields, such as a search letter, a search type or a GraphType
' for one chart, and then call the matching Init routine or UpdateRehberList, which read those
' fields, so each field is set before the call. Icon and menu clicks open modal dialogs and
' dispose them, and the definition dialogs also call CheckRefresh afterwards. Account code and
' internal entries are edited through dialogs that receive the id in their Tag, and account codes
' are deleted through the ODBC connection oc1 before the cached datasets and panels are rebuilt.
Imports CrystalDecisions.CrystalReports.Engine
Imports RensaNix

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

#Region " SubFormOperations "

    Private Sub btn_Hatlar_HatNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Hatlar_HatNext.Click
        ' DateTime is immutable, so the result of AddMonths has to be assigned back. AddMonths
        ' keeps the day where it can and otherwise clamps it to the month's last day, so 31
        ' January becomes 28 or 29 February, and later steps then stay on that smaller day.
        ' InitHatlar_01 reads dtHatlar_Hat, so the redraw has to come after this assignment.
        dtHatlar_Hat = dtHatlar_Hat.AddMonths(1)
        InitHatlar_01(mct_Hatlar_Hat, lbl_Hatlar_HatInfoHead, lbl_Hatlar_HatInfo, lbl_Hatlar_Hat)
    End Sub

    ''' <summary>
    ''' With no Handles clause, this runs only for radio buttons attached to it at run time.
    ''' CheckedChanged is raised both for the button losing its check and for the one gaining it, so
    ''' each call either highlights the button and applies its letter, or restores the normal
    ''' colour.
    ''' </summary>
    Private Sub rad_Rehber_LetterAZ_CheckedChanged(sender As Object, e As EventArgs)
        Dim blnRadStatus = CType(sender, System.Windows.Forms.RadioButton).Checked

        If blnRadStatus Then
            CType(sender, System.Windows.Forms.RadioButton).BackColor = clrRadioHoverColor
            ' The button's caption is the value stored as the search letter, so changing a
            ' button's Text changes what is stored in strRehberSearchLetter.
            strRehberSearchLetter = CType(sender, System.Windows.Forms.RadioButton).Text

            ' This is skipped while the form is not visible, so setting Checked during setup
            ' stores the letter without rebuilding the list.
            If Me.Visible = True Then UpdateRehberList()
        Else
            CType(sender, System.Windows.Forms.RadioButton).BackColor = clrRadioNormalColor
        End If
    End Sub

    ''' <summary>
    ''' This uses the same highlight pattern as the letter buttons, but the search type comes from
    ''' each button's Tag instead of its caption.
    ''' </summary>
    Private Sub rad_Rehber_Search_CheckedChanged(sender As Object, e As EventArgs) Handles rad_Rehber_SearchBySirket.CheckedChanged, rad_Rehber_SearchBySoyad.CheckedChanged, rad_Rehber_SearchByIsim.CheckedChanged
        Dim blnRadStatus = CType(sender, System.Windows.Forms.RadioButton).Checked

        If blnRadStatus Then
            CType(sender, System.Windows.Forms.RadioButton).BackColor = clrRadioHoverColor
            ' CType turns a numeric string Tag such as "2" into 2 and a Nothing Tag into 0. A
            ' non-numeric Tag throws InvalidCastException, so each of the three buttons needs a
            ' numeric Tag.
            intRehberSearchType = CType(CType(sender, System.Windows.Forms.RadioButton).Tag, System.Int32)

            If Me.Visible = True Then UpdateRehberList()
        Else
            CType(sender, System.Windows.Forms.RadioButton).BackColor = clrRadioNormalColor
        End If
    End Sub
    ''' <summary>
    ''' Each chart has three radio buttons, Cost, Duration and Amount, that share one GraphType
    ''' field and one Init routine. In a single-line If, everything after Then is conditional,
    ''' including the call after the colon. The button being unchecked also raises CheckedChanged
    ''' but fails the test, so each switch gives one redraw. blnApplicationStarted keeps Checked
    ''' changes made before it is set from drawing anything.
    ''' </summary>
    Private Sub rad_Genel_GenelTypeCost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Genel_GenelTypeCost.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxGenel_Genel = GraphType.Cost : InitGenel_01(mct_Genel_FirmaGenel, lbl_Genel_GenelInfoHead, lbl_Genel_GenelInfo, lbl_Genel_FirmaGenel)
    End Sub

    Private Sub rad_Genel_GenelTypeDuration_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Genel_GenelTypeDuration.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxGenel_Genel = GraphType.Duration : InitGenel_01(mct_Genel_FirmaGenel, lbl_Genel_GenelInfoHead, lbl_Genel_GenelInfo, lbl_Genel_FirmaGenel)
    End Sub

    Private Sub rad_Genel_GenelTypeAmount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Genel_GenelTypeAmount.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxGenel_Genel = GraphType.Amount : InitGenel_01(mct_Genel_FirmaGenel, lbl_Genel_GenelInfoHead, lbl_Genel_GenelInfo, lbl_Genel_FirmaGenel)
    End Sub

    ''' <summary>
    ''' Same pattern for mct_Genel_Departman: it writes gfxGenel_Departman and redraws through
    ''' InitGenel_02.
    ''' </summary>
    Private Sub rad_Genel_DepartmanTypeCost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Genel_DepartmanTypeCost.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxGenel_Departman = GraphType.Cost : InitGenel_02(mct_Genel_Departman, lbl_Genel_DepartmanInfoHead, lbl_Genel_DepartmanInfo, lbl_Genel_Departman)
    End Sub

    Private Sub rad_Genel_DepartmanTypeDuration_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Genel_DepartmanTypeDuration.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxGenel_Departman = GraphType.Duration : InitGenel_02(mct_Genel_Departman, lbl_Genel_DepartmanInfoHead, lbl_Genel_DepartmanInfo, lbl_Genel_Departman)
    End Sub

    Private Sub rad_Genel_DepartmanTypeAmount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Genel_DepartmanTypeAmount.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxGenel_Departman = GraphType.Amount : InitGenel_02(mct_Genel_Departman, lbl_Genel_DepartmanInfoHead, lbl_Genel_DepartmanInfo, lbl_Genel_Departman)
    End Sub

    ''' <summary>
    ''' Same pattern for mct_Genel_Kullanici, with gfxGenel_Kullanici and InitGenel_03.
    ''' </summary>
    Private Sub rad_Genel_KullaniciTypeCost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Genel_KullaniciTypeCost.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxGenel_Kullanici = GraphType.Cost : InitGenel_03(mct_Genel_Kullanici, lbl_Genel_KullaniciInfoHead, lbl_Genel_KullaniciInfo, lbl_Genel_Kullanici)
    End Sub

    Private Sub rad_Genel_KullaniciTypeDuration_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Genel_KullaniciTypeDuration.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxGenel_Kullanici = GraphType.Duration : InitGenel_03(mct_Genel_Kullanici, lbl_Genel_KullaniciInfoHead, lbl_Genel_KullaniciInfo, lbl_Genel_Kullanici)
    End Sub

    Private Sub rad_Genel_KullaniciTypeAmount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Genel_KullaniciTypeAmount.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxGenel_Kullanici = GraphType.Amount : InitGenel_03(mct_Genel_Kullanici, lbl_Genel_KullaniciInfoHead, lbl_Genel_KullaniciInfo, lbl_Genel_Kullanici)
    End Sub

    ''' <summary>
    ''' gfxDepartmanlar_Departman is a separate field from gfxGenel_Departman, so the two pages keep
    ''' their own graph type.
    ''' </summary>
    Private Sub rad_Departmanlar_DepartmanTypeCost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Departmanlar_DepartmanTypeCost.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxDepartmanlar_Departman = GraphType.Cost : InitDepartmanlar_01(mct_Departmanlar_Departman, lbl_Departmanlar_DepartmanInfoHead, lbl_Departmanlar_DepartmanInfo, lbl_Departmanlar_Departman)
    End Sub

    Private Sub rad_Departmanlar_DepartmanTypeDuration_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Departmanlar_DepartmanTypeDuration.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxDepartmanlar_Departman = GraphType.Duration : InitDepartmanlar_01(mct_Departmanlar_Departman, lbl_Departmanlar_DepartmanInfoHead, lbl_Departmanlar_DepartmanInfo, lbl_Departmanlar_Departman)
    End Sub

    Private Sub rad_Departmanlar_DepartmanTypeAmount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Departmanlar_DepartmanTypeAmount.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxDepartmanlar_Departman = GraphType.Amount : InitDepartmanlar_01(mct_Departmanlar_Departman, lbl_Departmanlar_DepartmanInfoHead, lbl_Departmanlar_DepartmanInfo, lbl_Departmanlar_Departman)
    End Sub

    ''' <summary>
    ''' Same pattern for mct_Kullanicilar_Kullanici, with its own field gfxKullanicilar_Kullanici
    ''' and InitKullanicilar_01.
    ''' </summary>
    Private Sub rad_Kullanicilar_KullaniciTypeCost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Kullanicilar_KullaniciTypeCost.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxKullanicilar_Kullanici = GraphType.Cost : InitKullanicilar_01(mct_Kullanicilar_Kullanici, lbl_Kullanicilar_KullaniciInfoHead, lbl_Kullanicilar_KullaniciInfo, lbl_Kullanicilar_Kullanici)
    End Sub

    Private Sub rad_Kullanicilar_KullaniciTypeDuration_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Kullanicilar_KullaniciTypeDuration.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxKullanicilar_Kullanici = GraphType.Duration : InitKullanicilar_01(mct_Kullanicilar_Kullanici, lbl_Kullanicilar_KullaniciInfoHead, lbl_Kullanicilar_KullaniciInfo, lbl_Kullanicilar_Kullanici)
    End Sub

    Private Sub rad_Kullanicilar_KullaniciTypeAmount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Kullanicilar_KullaniciTypeAmount.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxKullanicilar_Kullanici = GraphType.Amount : InitKullanicilar_01(mct_Kullanicilar_Kullanici, lbl_Kullanicilar_KullaniciInfoHead, lbl_Kullanicilar_KullaniciInfo, lbl_Kullanicilar_Kullanici)
    End Sub

    ''' <summary>
    ''' InitHatlar_01 reads both the graph type set here and the month in dtHatlar_Hat, so switching
    ''' the type keeps the month reached with the next button.
    ''' </summary>
    Private Sub rad_Hatlar_HatTypeCost_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Hatlar_HatTypeCost.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxHatlar_Hat = GraphType.Cost : InitHatlar_01(mct_Hatlar_Hat, lbl_Hatlar_HatInfoHead, lbl_Hatlar_HatInfo, lbl_Hatlar_Hat)
    End Sub

    Private Sub rad_Hatlar_HatTypeDuration_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Hatlar_HatTypeDuration.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxHatlar_Hat = GraphType.Duration : InitHatlar_01(mct_Hatlar_Hat, lbl_Hatlar_HatInfoHead, lbl_Hatlar_HatInfo, lbl_Hatlar_Hat)
    End Sub

    Private Sub rad_Hatlar_HatTypeAmount_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rad_Hatlar_HatTypeAmount.CheckedChanged
        If (CType(sender, System.Windows.Forms.RadioButton).Checked And blnApplicationStarted) Then gfxHatlar_Hat = GraphType.Amount : InitHatlar_01(mct_Hatlar_Hat, lbl_Hatlar_HatInfoHead, lbl_Hatlar_HatInfo, lbl_Hatlar_Hat)
    End Sub

    ''' <summary>
    ''' Do "Dahili Tanimlama"
    ''' </summary>
    Private Sub pic_Icons_DahiliTanimla_Click(sender As Object, e As EventArgs) Handles pic_Icons_DahiliTanimla.Click, mni_DahiliTanimlama.Click
        ' ShowDialog blocks until the dialog closes, so the lines below run only afterwards. A
        ' form shown with ShowDialog is not disposed when it closes, which is why Dispose is
        ' called explicitly.
        Dim frm_Dahili As New frm_DahiliTanimlama
        frm_Dahili.ShowDialog()
        frm_Dahili.Dispose()
        frm_Dahili = Nothing

        'Lets refresh Rehber list after Dahili Tanimlama
        CheckRefresh()
    End Sub

    ''' <summary>
    ''' AccountCode Tanimlamayi (Ekle , Duzenle , Sil)
    ''' </summary>
    Private Sub pic_Icons_AccountCodeTanimla_Click(sender As Object, e As EventArgs) Handles pic_Icons_AccountCodeTanimla.Click, mni_AccountCodeTanimlama.Click
        ' Same open, dispose and CheckRefresh sequence as the other definition dialogs.
        Dim frm_Kodu As New frm_AccountCodeTanimlama
        frm_Kodu.ShowDialog()
        frm_Kodu.Dispose()
        frm_Kodu = Nothing

        'Lets refresh Rehber list after AccountCode Tanimlama
        CheckRefresh()
    End Sub

    ''' <summary>
    ''' Kullanici Tanimlamayi (Ekle , Duzenle , Sil)
    ''' </summary>
    Private Sub pic_Icons_KullaniciTanimla_Click(sender As Object, e As EventArgs) Handles pic_Icons_KullaniciTanimla.Click, mni_KullaniciTanimlama.Click
        Dim frm_Kullanici As New frm_KullaniciTanimlama
        frm_Kullanici.ShowDialog()
        frm_Kullanici.Dispose()
        frm_Kullanici = Nothing

        'Lets refresh Rehber list after User Tanimlama
        CheckRefresh()
    End Sub

    ''' <summary>
    ''' Departman Tanimlamayi (Ekle , Duzenle , Sil)
    ''' </summary>
    Private Sub pic_Icons_DepartmanTanimla_Click(sender As Object, e As EventArgs) Handles pic_Icons_DepartmanTanimla.Click, mni_DepartmanTanimlama.Click
        Dim frm_Departman As New frm_DepartmanTanimlama
        frm_Departman.ShowDialog()
        frm_Departman.Dispose()
        frm_Departman = Nothing

        'Lets refresh Rehber list after Departman Tanimlama
        CheckRefresh()
    End Sub

    ''' <summary>
    ''' Hat Tanimlamayi (Ekle , Duzenle , Sil)
    ''' </summary>
    Private Sub pic_Icons_HatTanimla_Click(sender As Object, e As EventArgs) Handles pic_Icons_HatTanimla.Click, mni_HatTanimlama.Click
        Dim frm_Hat As New frm_HatTanimlama
        frm_Hat.ShowDialog()
        frm_Hat.Dispose()
        frm_Hat = Nothing

        'Lets refresh Rehber list after Hat Tanimlama
        CheckRefresh()
    End Sub

    ''' <summary>
    ''' Show the call list. (Gorusme listesi)
    ''' </summary>
    Private Sub pic_Icons_GorusmeListesi_Click(sender As Object, e As EventArgs) Handles pic_Icons_GorusmeListesi.Click, mni_GorusmeListesi.Click
        ' Unlike the definition dialogs, this dialog and the two tool dialogs below close without
        ' calling CheckRefresh, so nothing on this form is reloaded after them.
        Dim frmGorusmeListeleme As New frm_GorusmeListeleme
        frmGorusmeListeleme.ShowDialog()
        frmGorusmeListeleme.Dispose()
        frmGorusmeListeleme = Nothing
    End Sub

    ''' <summary>
    ''' Database backup or restore tool (Yedekleme araci)
    ''' </summary>
    Private Sub pic_Icons_YedeklemeAraci_Click(sender As Object, e As EventArgs) Handles pic_Icons_YedeklemeAraci.Click, mni_YedeklemeAraci.Click
        Dim frmYedeklemeAraci As New frm_YedeklemeAraci
        frmYedeklemeAraci.ShowDialog()
        frmYedeklemeAraci.Dispose()
        frmYedeklemeAraci = Nothing
    End Sub

    ''' <summary>
    ''' Manual billing tool (Ucretlendirme araci)
    ''' </summary>
    Private Sub pic_Icons_UcretlendirmeAraci_Click(sender As Object, e As EventArgs) Handles pic_Icons_UcretlendirmeAraci.Click, mni_UcretlendirmeAraci.Click
        Dim frmUcretlendirmeAraci As New frm_UcretlendirmeAraci
        frmUcretlendirmeAraci.ShowDialog()
        frmUcretlendirmeAraci.Dispose()
        frmUcretlendirmeAraci = Nothing
    End Sub

    Private Sub dtg_Rehber_YeniKayit_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtg_Rehber_YeniKayit.CurrentCellChanged
        ' This runs each time the current cell of the new-record grid changes, so the collision
        ' check sees an entered value as soon as the user moves to another cell.
        CheckCollidingPhonenumbers()
    End Sub

    ''' <summary>
    ''' Opens the edit dialog with the id in its Tag. The account code panel is rebuilt only if
    ''' blnUpdateAccountCode is True after the dialog closes, and then focus returns to the entry
    ''' with that id.
    ''' </summary>
    Private Sub evtEditAccountCode(ByVal id As Integer)
        Dim frm_AccountCodeEdit As New frm_AccountCodeDuzenleme
        ' The flag is cleared before the dialog opens, so a True left over from an earlier edit
        ' does not force a rebuild.
        blnUpdateAccountCode = False
        frm_AccountCodeEdit.Tag = id
        frm_AccountCodeEdit.ShowDialog()
        If blnUpdateAccountCode = True Then InitKullaniciKodlari()

        ' Every control in pnl_KullaniciKodlari_Top must be an AccountCodeCont, or the cast
        ' throws. The Object Tag is compared with the Integer id, so a Tag holding 7 matches id 7.
        ' The first match gets focus and the loop exits; if nothing matches, focus is left where
        ' it was.
        For i = 0 To pnl_KullaniciKodlari_Top.Controls.Count - 1
            If CType(pnl_KullaniciKodlari_Top.Controls(i), AccountCodeCont).Tag = id Then pnl_KullaniciKodlari_Top.Controls(i).Focus() : Exit Sub
        Next
    End Sub

    ''' <summary>
    ''' Deletes one account code after the user confirms. It finds the code in the cached
    ''' dtsAccountCodelar table, deletes its acc_main row and then its usr_accountcode rows through
    ''' oc1, reloads both cached datasets and rebuilds the panel.
    ''' </summary>
    Private Sub evtDeleteAccountCode(ByVal id As Integer)
        'Find DataView Number using Find
        Dim dv As New DataView(dtsAccountCodelar.Tables(0))
        ' Find searches on the sort key, so the view is sorted on id first. Find(7) then returns
        ' the position of the row whose id is 7 in the sorted view, or -1 if there is none.
        dv.Sort = "id"
        Dim DataViewIndex As Integer = dv.Find(id)
        ' If the id is missing from the cached table, the panel no longer matches the data, so the
        ' panel is rebuilt and nothing is deleted.
        If DataViewIndex = -1 Then

            InitKullaniciKodlari() : Exit Sub
        End If

        'Get KullaniciKodu for Deletion
        Dim strKullaniciCodeName As String = CType(dv.Item(DataViewIndex)("accountcode"), System.String)

        ' For a code 1234, the prompt shows "1234" in double quotes, followed by the text
        ' myDictionary returns for the question. Answering No returns before any delete is sent.
        If System.Windows.Forms.MessageBox.Show("""" & strKullaniciCodeName & """" & " " & _
                        myDictionary("Are you sure to delete this account code?"), _
                        CType(myDictionary("Warning!"), String), MessageBoxButtons.YesNo, _
                        MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub

        'First delete account code from acc_main
        Dim OdbcCommand_Delete As New System.Data.Odbc.OdbcCommand("DELETE FROM acc_main WHERE id = " + CType(id, String), oc1)
        ' A failure here is logged and shown, but execution carries on, so the usr_accountcode
        ' delete and both reloads still run.
        Try
            OdbcCommand_Delete.ExecuteNonQuery()
        Catch ex As Exception
            ErrorHandler(ex, "frm_Main->evtDeleteAccountCode")
            MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & vbCrLf & vbCrLf & _
                myDictionary("Error Message:") & vbCrLf & ex.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        'Lets Update ourself (dtsAccountCodelar variable). 
        'We dont need do this, but later it may need.
        InitDataSet_AccountCodelar()

        'Lets delete accountcode for Users too
        'Literally, this is not need, but just for Clean usr_accountcode table.
        OdbcCommand_Delete = New System.Data.Odbc.OdbcCommand("DELETE FROM usr_accountcode WHERE acc_id = " + CType(id, String), oc1)
        ' This runs even if the acc_main delete failed. Its errors are reported the same way and
        ' do not stop the rebuild below.
        Try
            OdbcCommand_Delete.ExecuteNonQuery()
        Catch ex As Exception
            ErrorHandler(ex, "frm_Main->evtDeleteAccountCode")
            MessageBox.Show(myDictionary("An Error Occured While Deleting A Record") & vbCrLf & vbCrLf & _
                myDictionary("Error Message:") & vbCrLf & ex.Message, CType(myDictionary("Error!"), String), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        'Lets Update ourself.
        'We dont need do this, but later it may need.
        InitDataSet_KullaniciAccountCode()

        'Call Update AccountCode
        InitKullaniciKodlari()
        dv.Dispose()
    End Sub

    ''' <summary>
    ''' Same edit-and-refocus flow as evtEditAccountCode, applied to the internal entries.
    ''' blnUpdateInternal decides whether InitDahililer rebuilds pnl_Dahililer_Top, and every
    ''' control in that panel must be an InternalCont for the cast in the loop.
    ''' </summary>
    Private Sub evtEditInternal(ByVal id As Integer)
        Dim frm_DahiliEdit As New frm_DahiliDuzenleme
        blnUpdateInternal = False
        frm_DahiliEdit.Tag = id
        frm_DahiliEdit.ShowDialog()
        If blnUpdateInternal = True Then InitDahililer()

        For i = 0 To pnl_Dahililer_Top.Controls.Count - 1
            If CType(pnl_Dahililer_Top.Controls(i), InternalCont).Tag = id Then pnl_Dahililer_Top.Controls(i).Focus() : Exit Sub
        Next
    End Sub

#End Region

End Class
