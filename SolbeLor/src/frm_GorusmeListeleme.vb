' Builds the call-list report from the filter choices on this form. On load, five checked lists
' are filled from shared DataSets and the captions are translated, and the two cost boxes switch
' between grouped and plain number text as focus moves. btn_Listele_Click turns every choice into
' SQL conditions and maps checked users and departments down to their extension numbers. It then
' empties report_table4 and refills it with one INSERT ... SELECT over sec_log1 and its joined
' tables. Finally it sets the shared report object, title and criteria text and opens frm_Rapor.
' SQL Server and SQLite each get their own statement, and the other database types get none that
' can run.
Imports Microsoft.Data.Odbc
Imports CrystalDecisions.CrystalReports.Engine

Public Class frm_GorusmeListeleme

    ''' <summary>
    ''' Fills each list from its shared DataSet through a DataView sorted on the shown columns, so
    ''' items appear in that order while each keeps its row id for later lookups. SetLanguage runs
    ''' first so the captions are translated before the form appears.
    ''' </summary>
    Private Sub frm_GorusmeListeleme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dvDahililer As New DataView(dtsDahililer.Tables(0))
        Dim dvAccountCodelar As New DataView(dtsAccountCodelar.Tables(0))
        Dim dvDepartmanlar As New DataView(dtsDepartmanlar.Tables(0))
        Dim dvHatlar As New DataView(dtsHatlar.Tables(0))
        Dim dvKullanicilar As New DataView(dtsKullanicilar.Tables(0))

        Dim intCount As Integer
        Dim intCountS As Integer
        Dim intCountD As Integer
        Dim intCountH As Integer
        Dim intCountK As Integer


        SetLanguage()

        'Set the extensions list...
        clb_Dahililer.Items.Clear()
        dvDahililer.Sort = "internal"
        For intCount = 0 To dvDahililer.Count - 1
            ' Each item keeps the extension number as its text and the row id as its data;
            ' btn_Listele_Click uses the text for the SQL filter and for the report.
            clb_Dahililer.Items.Add(New clsItemData(dvDahililer(intCount).Item("internal"), dvDahililer(intCount).Item("id")))
        Next

        'Yetki Kodları
        clb_YetkiKodlari.Items.Clear()
        dvAccountCodelar.Sort = "accountcode"
        For intCountS = 0 To dvAccountCodelar.Count - 1
            ' Account-code items likewise keep the code text, which btn_Listele_Click puts
            ' straight into the filter.
            clb_YetkiKodlari.Items.Add(New clsItemData(dvAccountCodelar(intCountS).Item("accountcode"), dvAccountCodelar(intCountS).Item("id")))
        Next

        'Set the departman list...
        clb_Departmanlar.Items.Clear()
        dvDepartmanlar.Sort = "department"
        For intCountD = 0 To dvDepartmanlar.Count - 1
            ' Department items carry the department id, which btn_Listele_Click looks up under
            ' dep_id in dtsKullaniciDepartman.
            clb_Departmanlar.Items.Add(New clsItemData(dvDepartmanlar(intCountD).Item("department"), dvDepartmanlar(intCountD).Item("id")))
        Next

        'External hatlar
        clb_Hatlar.Items.Clear()
        ' Sorting by trunk and then by name keeps lines with the same trunk number ordered by
        ' name.
        dvHatlar.Sort = "tnk_trunk, tnk_name"
        For intCountH = 0 To dvHatlar.Count - 1
            ' The text is built as 'trunk (name)', and btn_Listele_Click recovers the trunk by
            ' cutting at the first '(' and trimming, so this format must stay in step with that
            ' parsing. Example: trunk 12 named Main gives '12 (Main)', which is read back as '12'.
            clb_Hatlar.Items.Add(New clsItemData(dvHatlar(intCountH).Item("tnk_trunk") & " (" & dvHatlar(intCountH).Item("tnk_name") & ")", dvHatlar(intCountH).Item("id")))
        Next

        'Kullanıcılar
        clb_Kullanicilar.Items.Clear()
        dvKullanicilar.Sort = "usr_name, usr_lastname"
        For intCountK = 0 To dvKullanicilar.Count - 1
            ' User items carry the user id, which is matched later against usr_id in
            ' dtsKullaniciDahili.
            clb_Kullanicilar.Items.Add(New clsItemData(dvKullanicilar(intCountK).Item("usr_name") & " " & dvKullanicilar(intCountK).Item("usr_lastname"), dvKullanicilar(intCountK).Item("id")))
        Next

        ' Shows the starting costs with two decimals and digit grouping; the Enter handlers remove
        ' the grouping while the user edits.
        txt_Ucret1.Text = FormatNumber(txt_Ucret1.Text, 2, TriState.True, TriState.False, TriState.True)
        txt_Ucret2.Text = FormatNumber(txt_Ucret2.Text, 2, TriState.True, TriState.False, TriState.True)

        dtp_Tarih1.Focus()

        dvDahililer = Nothing
        dvAccountCodelar = Nothing
        dvDepartmanlar = Nothing
        dvHatlar = Nothing
        dvKullanicilar = Nothing
    End Sub

    ''' <summary>
    ''' Looks up every caption in myDictionary by its English text. The window title uses the key
    ''' '#Call List#', while btn_Listele_Click uses 'Call List' for the report title.
    ''' </summary>
    Private Sub SetLanguage()
        Me.Text = myDictionary("#Call List#")

        grb_TarihAraligi.Text = myDictionary("Date Interval")
        grb_AramaYonu.Text = myDictionary("Call Direction")
        grb_AramaTipi.Text = myDictionary("Call Type")
        grb_SaatAraligi.Text = myDictionary("Time Interval")
        grb_SureAraligi.Text = myDictionary("Duration Interval")
        grb_UcretAraligi.Text = myDictionary("Cost Interval")
        grb_Kullanicilar.Text = myDictionary("Users")
        grb_Hatlar.Text = myDictionary("External Lines")
        grb_Departmanlar.Text = myDictionary("Departments")
        grb_Dahililer.Text = myDictionary("Extensions")
        grb_Arama.Text = myDictionary("Search")

        btn_Iptal.Text = myDictionary("Cancel")
        btn_Listele.Text = myDictionary("List")

        lbl_Isim.Text = myDictionary("First Name") & " :"
        lbl_Soyad.Text = myDictionary("Last Name") & " :"
        lbl_Sirket.Text = myDictionary("Company") & " :"
        lbl_Telefon.Text = myDictionary("Phone") & " :"

        llb_Dahililer_TumunuSec.Text = myDictionary("Select All")
        llb_Dahililer_Temizle.Text = myDictionary("Clear All")

        llb_Departmanlar_TumunuSec.Text = myDictionary("Select All")
        llb_Departmanlar_Temizle.Text = myDictionary("Clear All")

        llb_Kullanicilar_TumunuSec.Text = myDictionary("Select All")
        llb_Kullanicilar_Temizle.Text = myDictionary("Clear All")

        llb_Hatlar_TumunuSec.Text = myDictionary("Select All")
        llb_Hatlar_Temizle.Text = myDictionary("Clear All")

        rad_YonIcdis.Text = myDictionary("Incoming+Outgoing")
        rad_YonIc.Text = myDictionary("Incoming")
        rad_YonDis.Text = myDictionary("Outgoing")

        chk_Sehirici.Text = myDictionary("Local")
        chk_Sehirlerarasi.Text = myDictionary("Long Distance")
        chk_Milletlerarasi.Text = myDictionary("International")
        chk_CepTelefonu.Text = myDictionary("Mobile Phone")
        chk_UcretsizServisler.Text = myDictionary("Toll-Free Services")
        chk_ISPServisleri.Text = myDictionary("Internet")
        chk_MesajServisleri.Text = myDictionary("Information Services")
        chk_TelekomServisleri.Text = myDictionary("Operator Services")
    End Sub

    ''' <summary>
    ''' On entry the value is reformatted without digit grouping (last argument False), so the user
    ''' edits a plain number such as 1234.50 rather than 1,234.50; the separators follow the current
    ''' culture.
    ''' </summary>
    Private Sub txt_Ucret1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ucret1.Enter
        DirectCast(sender, TextBox).Text = FormatNumber(DirectCast(sender, TextBox).Text, 2, TriState.True, TriState.False, TriState.False)
    End Sub

    ''' <summary>
    ''' On leaving, text that FormatNumber can't read as a number is replaced by 0, and a negative
    ''' value is also reset to 0, so the box holds a value that btn_Listele_Click can format again.
    ''' </summary>
    Private Sub txt_Ucret1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ucret1.Leave
        Try
            DirectCast(sender, TextBox).Text = FormatNumber(DirectCast(sender, TextBox).Text, 2, TriState.True, TriState.False, TriState.True)
        Catch
            DirectCast(sender, TextBox).Text = "0"
        End Try

        ' Int converts the formatted text back to a number; for example, -5.00 gives -5, so the
        ' box becomes 0.
        If (Int(DirectCast(sender, TextBox).Text) < 0) Then DirectCast(sender, TextBox).Text = "0"
    End Sub

    ''' <summary>
    ''' Same behaviour as the txt_Ucret1 handlers, here for the upper cost bound.
    ''' </summary>
    Private Sub txt_Ucret2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ucret2.Enter
        DirectCast(sender, TextBox).Text = FormatNumber(DirectCast(sender, TextBox).Text, 2, TriState.True, TriState.False, TriState.False)
    End Sub

    Private Sub txt_Ucret2_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt_Ucret2.Leave
        Try
            DirectCast(sender, TextBox).Text = FormatNumber(DirectCast(sender, TextBox).Text, 2, TriState.True, TriState.False, TriState.True)
        Catch
            DirectCast(sender, TextBox).Text = "0"
        End Try

        If (Int(DirectCast(sender, TextBox).Text) < 0) Then DirectCast(sender, TextBox).Text = "0"
    End Sub

    ''' <summary>
    ''' Each list's Select All and Clear All links call CListBox_SelectUnselectAll with that list
    ''' and True or False; only the list and the flag differ between these handlers.
    ''' </summary>
    Private Sub llb_Dahililer_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Dahililer_TumunuSec.LinkClicked
        CListBox_SelectUnselectAll(Me.clb_Dahililer, True)
    End Sub

    Private Sub llb_Dahililer_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Dahililer_Temizle.LinkClicked
        CListBox_SelectUnselectAll(Me.clb_Dahililer, False)
    End Sub

    Private Sub llb_Departmanlar_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_TumunuSec.LinkClicked
        CListBox_SelectUnselectAll(Me.clb_Departmanlar, True)
    End Sub

    Private Sub llb_Departmanlar_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Temizle.LinkClicked
        CListBox_SelectUnselectAll(Me.clb_Departmanlar, False)
    End Sub

    Private Sub llb_Hatlar_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Hatlar_TumunuSec.LinkClicked
        CListBox_SelectUnselectAll(Me.clb_Hatlar, True)
    End Sub

    Private Sub llb_Hatlar_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Hatlar_Temizle.LinkClicked
        CListBox_SelectUnselectAll(Me.clb_Hatlar, False)
    End Sub

    Private Sub llb_Kullanicilar_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Kullanicilar_TumunuSec.LinkClicked
        CListBox_SelectUnselectAll(Me.clb_Kullanicilar, True)
    End Sub

    Private Sub llb_Kullanicilar_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Kullanicilar_Temizle.LinkClicked
        CListBox_SelectUnselectAll(Me.clb_Kullanicilar, False)
    End Sub

    'Yetki Kodu
    Private Sub llb_YetkiKodu_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Yetkikodu_TumunuSec.LinkClicked
        CListBox_SelectUnselectAll(Me.clb_YetkiKodlari, True)
    End Sub

    Private Sub llb_YetkiKodu_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Yetkikodu_Temizle.LinkClicked
        CListBox_SelectUnselectAll(Me.clb_YetkiKodlari, False)
    End Sub

    Private Sub btn_Iptal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Iptal.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds one condition per filter group, each reduced to '1=1' when nothing in that group is
    ''' chosen so it can be ANDed in unconditionally, plus a readable text per group for the report
    ''' header. Checked extensions, users and departments all feed the same extension condition, so
    ''' they widen one another rather than narrow. report_table4 is then emptied and refilled, and
    ''' the report form opens only if both steps succeed.
    ''' </summary>
    Private Sub btn_Listele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Listele.Click
        Dim frmRaporGoster As New frm_Rapor

        Dim strIntWhere As String = ""
        Dim strCalldirWhere As String = ""
        Dim strCalltypeWhere As String = ""
        Dim strKullaniciWhere As String = ""
        Dim strDahiliWhere As String = ""
        Dim strDepartmanWhere As String = ""
        Dim strTrunkWhere As String = ""
        Dim strYetkikoduWhere As String = ""
        Dim strUserWhere As String = ""
        Dim strPhonebookWhere As String = ""
        Dim strCostWhere As String = ""

        Dim strFinalSQL As String = ""

        Dim strSearchName As String
        Dim strSearchLastname As String
        Dim strSearchCompany As String
        Dim strSearchPhone As String
        Dim lstSearchValues As New ArrayList
        Dim lstDahiliValues As New ArrayList
        Dim lstTrunkValues As New ArrayList
        Dim lstYetkikoduValues As New ArrayList

        Dim strMinCost As String
        Dim strMaxCost As String

        Dim dvDahililer As New DataView(dtsDahililer.Tables(0)) 'Contains info about the dahili in usr_internal
        Dim dvUsers As New DataView(dtsKullaniciDahili.Tables(0)) 'Contains info about the users
        Dim dvKullaniciDepartman As New DataView(dtsKullaniciDepartman.Tables(0)) 'Contains info about the departmans
        Dim dvDepartmanlar As New DataView(dtsDepartmanlar.Tables(0)) 'Contains info about the departmans

        Dim intSelectedUserID As Integer
        Dim intSelectedDepartment As Integer
        Dim intExtentionIndex As Integer
        Dim intUserIndex As Integer

        Dim foundUserRow As Object
        Dim foundDepartmentRow As Object

        Dim intCount As Integer
        Dim intCountD As Integer

        Dim intStartDay As Integer
        Dim intStartMonth As Integer
        Dim intStartYear As Integer
        Dim intEndDay As Integer
        Dim intEndMonth As Integer
        Dim intEndYear As Integer

        Dim intStartTimeHour As Integer
        Dim intStartTimeMinute As Integer
        Dim intStartTimeSecond As Integer
        Dim intEndTimeHour As Integer
        Dim intEndTimeMinute As Integer
        Dim intEndTimeSecond As Integer

        Dim intStartDurHour As Integer
        Dim intStartDurMinute As Integer
        Dim intStartDurSecond As Integer
        Dim intEndDurHour As Integer
        Dim intEndDurMinute As Integer
        Dim intEndDurSecond As Integer

        Dim cmdExecute As OdbcCommand
        Dim drExecute As OdbcDataReader

        Dim strDirectionSeltxt As String = ""

        Dim strExtentionsList As String = ""
        Dim strDisplayAccountList As String = ""
        Dim strDisplayDepartmentsList As String = ""
        Dim strDisplayUsersList As String = ""
        Dim strDisplayTrunksList As String = ""
        Dim strCallTypeDisplay As String = ""



        intStartDay = dtp_Tarih1.Value.Day
        intStartMonth = dtp_Tarih1.Value.Month
        intStartYear = dtp_Tarih1.Value.Year
        intEndDay = dtp_Tarih2.Value.Day
        intEndMonth = dtp_Tarih2.Value.Month
        intEndYear = dtp_Tarih2.Value.Year

        intStartTimeHour = dtp_Saat1.Value.Hour
        intStartTimeMinute = dtp_Saat1.Value.Minute
        intStartTimeSecond = dtp_Saat1.Value.Second
        intEndTimeHour = dtp_Saat2.Value.Hour
        intEndTimeMinute = dtp_Saat2.Value.Minute
        intEndTimeSecond = dtp_Saat2.Value.Second

        intStartDurHour = dtp_Sure1.Value.Hour
        intStartDurMinute = dtp_Sure1.Value.Minute
        intStartDurSecond = dtp_Sure1.Value.Second
        intEndDurHour = dtp_Sure2.Value.Hour
        intEndDurMinute = dtp_Sure2.Value.Minute
        intEndDurSecond = dtp_Sure2.Value.Second

        'Direction
        If (Me.rad_YonIcdis.Checked) Then
            ' Both directions together add no condition; incoming maps to direction = 1 and
            ' outgoing to 0. strIntWhere carries its own leading AND because it is appended after
            ' the other conditions.
            strIntWhere = ""
            strDirectionSeltxt = myDictionary("Incoming+Outgoing")

        ElseIf (Me.rad_YonIc.Checked) Then
            strIntWhere = " AND sec_log1.direction = 1"
            strDirectionSeltxt = myDictionary("Incoming")

        ElseIf (Me.rad_YonDis.Checked) Then
            strIntWhere = " AND sec_log1.direction = 0"
            strDirectionSeltxt = myDictionary("Outgoing")
        End If


        'Call Type
        If (Me.chk_Sehirici.Checked) Then
            ' Each checked call type adds the GetDirectionSQL piece for its index (0 to 7) and
            ' adds its caption to the display text with a leading ', '.
            strCalldirWhere = strCalldirWhere + GetDirectionSQL(0)
            strCallTypeDisplay = strCallTypeDisplay & ", " & myDictionary("Local")
        End If

        If (Me.chk_Sehirlerarasi.Checked) Then
            strCalldirWhere = strCalldirWhere + GetDirectionSQL(1)
            strCallTypeDisplay = strCallTypeDisplay & ", " & myDictionary("Long Distance")
        End If

        If (Me.chk_Milletlerarasi.Checked) Then
            strCalldirWhere = strCalldirWhere + GetDirectionSQL(2)
            strCallTypeDisplay = strCallTypeDisplay & ", " & myDictionary("International")
        End If

        If (Me.chk_CepTelefonu.Checked) Then
            strCalldirWhere = strCalldirWhere + GetDirectionSQL(3)
            strCallTypeDisplay = strCallTypeDisplay & ", " & myDictionary("Mobile Phone")
        End If

        If (Me.chk_UcretsizServisler.Checked) Then
            strCalldirWhere = strCalldirWhere + GetDirectionSQL(4)
            strCallTypeDisplay = strCallTypeDisplay & ", " & myDictionary("Toll-Free Services")
        End If

        If (Me.chk_ISPServisleri.Checked) Then
            strCalldirWhere = strCalldirWhere + GetDirectionSQL(5)
            strCallTypeDisplay = strCallTypeDisplay & ", " & myDictionary("Internet")
        End If

        If (Me.chk_MesajServisleri.Checked) Then
            strCalldirWhere = strCalldirWhere + GetDirectionSQL(6)
            strCallTypeDisplay = strCallTypeDisplay & ", " & myDictionary("Information Services")
        End If

        If (Me.chk_TelekomServisleri.Checked) Then
            strCalldirWhere = strCalldirWhere + GetDirectionSQL(7)
            strCallTypeDisplay = strCallTypeDisplay & ", " & myDictionary("Operator Services")
        End If

        ' When no type is checked, there is no filter ('1=1') and the report shows 'All'.
        ' Otherwise Substring(4) drops the first four characters, the leading joiner, the same way
        ' the ' OR ' lists below are trimmed, and Substring(2) drops the leading ', ' of the
        ' display text: ', Local, Mobile Phone' becomes 'Local, Mobile Phone'.
        If (strCalldirWhere.Length = 0) Then
            strCalldirWhere = "1=1"
            strCallTypeDisplay = myDictionary("All")
        Else
            strCalldirWhere = strCalldirWhere.Substring(4)
            strCallTypeDisplay = strCallTypeDisplay.Substring(2)
        End If


        ' Each checked extension becomes an OR term for the SQL Server text, a value for the
        ' SQLite IN list and a name for the report, all in one pass, so the three hold the same
        ' extensions in the same order.
        For intCount = 0 To Me.clb_Dahililer.CheckedItems.Count - 1
            strDahiliWhere = strDahiliWhere + " OR sec_log1.internal = '" & CType(Me.clb_Dahililer.CheckedItems(intCount), clsItemData).Name & "'"
            lstDahiliValues.Add(CType(Me.clb_Dahililer.CheckedItems(intCount), clsItemData).Name)
            strExtentionsList = strExtentionsList + ", " & CType(Me.clb_Dahililer.CheckedItems(intCount), clsItemData).Name
        Next

        ' The display text lists only the directly checked extensions; extensions reached through
        ' users or departments are added to the filter but not shown here.
        If (strExtentionsList.Length = 0) Then
            strExtentionsList = myDictionary("All")
        Else
            strExtentionsList = strExtentionsList.Substring(2)
        End If

        'Account Codes for sec_log1!
        For intCount = 0 To Me.clb_YetkiKodlari.CheckedItems.Count - 1
            ' Account codes go into their own OR list, separate from the extensions, because they
            ' match on the sec_log1.accountcode column.
            strYetkikoduWhere = strYetkikoduWhere + " OR sec_log1.accountcode = '" & CType(Me.clb_YetkiKodlari.CheckedItems(intCount), clsItemData).Name & "'"
            lstYetkikoduValues.Add(CType(Me.clb_YetkiKodlari.CheckedItems(intCount), clsItemData).Name)
            strDisplayAccountList = strDisplayAccountList + ", " & CType(Me.clb_YetkiKodlari.CheckedItems(intCount), clsItemData).Name
        Next

        If (strDisplayAccountList.Length = 0) Then
            strDisplayAccountList = myDictionary("All")
        Else
            strDisplayAccountList = strDisplayAccountList.Substring(2)
        End If


        'Users
        For intCount = 0 To Me.clb_Kullanicilar.CheckedItems.Count - 1
            ' Find only tests whether the user has any extension row, and FindRows then returns
            ' all of them, since a user may have several. Both calls need dvUsers sorted on
            ' usr_id.
            dvUsers.Sort = "usr_id"
            intSelectedUserID = dvUsers.Find(CType(Me.clb_Kullanicilar.CheckedItems(intCount), clsItemData).ItemData)

            If (intSelectedUserID <> -1) Then
                foundUserRow = dvUsers.FindRows(CType(Me.clb_Kullanicilar.CheckedItems(intCount), clsItemData).ItemData)
                ' The user is named in the report only when at least one extension row exists for
                ' them.
                strDisplayUsersList = strDisplayUsersList & ", " & CType(Me.clb_Kullanicilar.CheckedItems(intCount), clsItemData).Name

                ' Each extension row gives an int_id, which is looked up under id in dvDahililer
                ' to get the extension number, and an id with no match is skipped. An extension
                ' reached both here and by a direct check appears twice, which only lengthens the
                ' OR or IN list without changing which calls match.
                dvDahililer.Sort = "id"
                ' UBound(foundUserRow, 1) is the last index of the FindRows result, so the loop
                ' covers every row.
                For intExtentionIndex = 0 To UBound(foundUserRow, 1)
                    intCountD = dvDahililer.Find(foundUserRow(intExtentionIndex).Item("int_id"))
                    If (intCountD <> -1) Then
                        strDahiliWhere = strDahiliWhere & " OR sec_log1.internal = '" & dvDahililer(intCountD).Item("internal") & "'"
                        lstDahiliValues.Add(dvDahililer(intCountD).Item("internal"))
                    End If
                Next
            End If
        Next

        If (strDisplayUsersList.Length = 0) Then
            strDisplayUsersList = myDictionary("All")
        Else
            strDisplayUsersList = strDisplayUsersList.Substring(2)
        End If



        ' Departments are resolved in two hops: dep_id leads to the department's user rows in
        ' dvKullaniciDepartman, then each usr_id leads to that user's extensions as in the users
        ' loop. A department with no user rows is left out of both the filter and the report text.
        For intCount = 0 To Me.clb_Departmanlar.CheckedItems.Count - 1
            dvKullaniciDepartman.Sort = "dep_id"
            intSelectedDepartment = dvKullaniciDepartman.Find(CType(Me.clb_Departmanlar.CheckedItems(intCount), clsItemData).ItemData)

            If (intSelectedDepartment <> -1) Then
                foundDepartmentRow = dvKullaniciDepartman.FindRows(CType(Me.clb_Departmanlar.CheckedItems(intCount), clsItemData).ItemData)
                strDisplayDepartmentsList = strDisplayDepartmentsList & ", " & CType(Me.clb_Departmanlar.CheckedItems(intCount), clsItemData).Name

                For intUserIndex = 0 To UBound(foundDepartmentRow, 1)
                    dvUsers.Sort = "usr_id"
                    ' A department member with no extension row adds nothing to the filter.
                    intSelectedUserID = dvUsers.Find(foundDepartmentRow(intUserIndex).Item("usr_id"))
                    If (intSelectedUserID <> -1) Then
                        foundUserRow = dvUsers.FindRows(foundDepartmentRow(intUserIndex).Item("usr_id"))

                        dvDahililer.Sort = "id"
                        For intExtentionIndex = 0 To UBound(foundUserRow, 1)
                            intCountD = dvDahililer.Find(foundUserRow(intExtentionIndex).Item("int_id"))
                            If (intCountD <> -1) Then
                                strDahiliWhere = strDahiliWhere & " OR sec_log1.internal = '" & dvDahililer(intCountD).Item("internal") & "'"
                                lstDahiliValues.Add(dvDahililer(intCountD).Item("internal"))
                            End If
                        Next
                    End If
                Next
            End If
        Next

        If (strDisplayDepartmentsList.Length = 0) Then
            strDisplayDepartmentsList = myDictionary("All")
        Else
            strDisplayDepartmentsList = strDisplayDepartmentsList.Substring(2)
        End If

        ' The extension condition is finished only now, after users and departments have added to
        ' it. It is '1=1' when nothing was picked in any of the three lists; otherwise
        ' Substring(4) removes the first ' OR '.
        If (strDahiliWhere.Length = 0) Then
            strDahiliWhere = "1=1"
        Else
            strDahiliWhere = strDahiliWhere.Substring(4)
        End If

        'Account Code!
        If (strYetkikoduWhere.Length = 0) Then
            strYetkikoduWhere = "1=1"
        Else
            strYetkikoduWhere = strYetkikoduWhere.Substring(4)
        End If

        For intCount = 0 To Me.clb_Hatlar.CheckedItems.Count - 1
            ' The trunk number is the item text before ' (': IndexOf finds the '(', the character
            ' just before it (the space) is also left out, and Trim removes any padding. Each item
            ' built in the Load handler contains ' (', so IndexOf finds it.
            strTrunkWhere = strTrunkWhere & " OR sec_log1.trunk = '" & Trim(CType(Me.clb_Hatlar.CheckedItems(intCount), clsItemData).Name.Substring(0, CType(Me.clb_Hatlar.CheckedItems(intCount), clsItemData).Name.IndexOf("(") - 1)) & "'"
            strDisplayTrunksList = strDisplayTrunksList & ", " & Trim(CType(Me.clb_Hatlar.CheckedItems(intCount), clsItemData).Name.Substring(0, CType(Me.clb_Hatlar.CheckedItems(intCount), clsItemData).Name.IndexOf("(") - 1))
            lstTrunkValues.Add(Trim(CType(Me.clb_Hatlar.CheckedItems(intCount), clsItemData).Name.Substring(0, CType(Me.clb_Hatlar.CheckedItems(intCount), clsItemData).Name.IndexOf("(") - 1)))
        Next

        If (strDisplayTrunksList.Length = 0) Then
            strDisplayTrunksList = myDictionary("All")
        Else
            strDisplayTrunksList = strDisplayTrunksList.Substring(2)
        End If

        If (strTrunkWhere.Length = 0) Then
            strTrunkWhere = "1=1"
        Else
            strTrunkWhere = strTrunkWhere.Substring(4)
        End If

        ' FormatNumber without grouping writes the culture's decimal mark, which is then turned
        ' into '.' for SQL. For example, 1234,5 in a culture with comma decimals becomes '1234,50'
        ' and then '1234.50'; Val reads that back for SQLite, and the report criteria show the
        ' same text.
        strMinCost = FormatNumber(txt_Ucret1.Text, 2, TriState.True, TriState.False, TriState.False).Replace(",", ".")
        strMaxCost = FormatNumber(txt_Ucret2.Text, 2, TriState.True, TriState.False, TriState.False).Replace(",", ".")


        'Search
        strSearchName = CleanString(txt_Isim.Text).Replace("*", "%").Replace("#", "_")
        ' Like the first-name line above, each search box goes through CleanString. The user's '*'
        ' and '#' wildcards become LIKE's '%' (any run of characters) and '_' (one character), so
        ' 'Ali*' matches any value starting with Ali.
        strSearchLastname = CleanString(txt_Soyad.Text).Replace("*", "%").Replace("#", "_")
        strSearchCompany = CleanString(txt_Sirket.Text).Replace("*", "%").Replace("#", "_")
        strSearchPhone = CleanString(txt_Telefon.Text).Replace("*", "%").Replace("#", "_")

        'Search
        strPhonebookWhere = ""
        ' Each non-empty box adds an 'AND ... LIKE ?' condition and its value in the same order,
        ' so the values line up with the '?' marks when bound; an empty box adds neither.
        If (strSearchName <> "") Then
            strPhonebookWhere = strPhonebookWhere & " AND pb_item.pb_name LIKE ?"
            lstSearchValues.Add(strSearchName)
        End If
        If (strSearchLastname <> "") Then
            strPhonebookWhere = strPhonebookWhere & " AND pb_item.pb_lastname LIKE ?"
            lstSearchValues.Add(strSearchLastname)
        End If
        If (strSearchCompany <> "") Then
            strPhonebookWhere = strPhonebookWhere & " AND pb_item.pb_company LIKE ?"
            lstSearchValues.Add(strSearchCompany)
        End If
        If (strSearchPhone <> "") Then
            strPhonebookWhere = strPhonebookWhere & " AND sec_log1.phonenumber LIKE ?"
            lstSearchValues.Add(strSearchPhone)
        End If

        ' The wait cursor stays on until Finish, which the success path and both error paths
        ' reach.
        Me.Cursor = Cursors.WaitCursor

        Select Case (cfgDatabaseType)
            ' These types get text that is not SQL, so the INSERT below fails and its error
            ' message is shown instead of a report.
            Case DatabaseType.MySQL, DatabaseType.Oracle, DatabaseType.PostgreSQL  'Extentions are not supported in this database type
                strFinalSQL = "UNSUPPORTED SQL"


            Case DatabaseType.SQLServer 'Microsoft SQL Server
                ' Most filter values are written into the text, and only the phonebook search
                ' values stay as '?' marks, bound later from lstSearchValues. CONVERT style 120
                ' gives 'yyyy-mm-dd hh:mi:ss', cut to 10 characters for the date, and style 108
                ' gives 'hh:mi:ss', so both compare as fixed-width text against the same picker
                ' formats. Both bounds are inclusive, so a start time later than the end time
                ' matches no call. COALESCE prefers the account code's user (U2) over the
                ' extension's user (U1).
                strFinalSQL = "INSERT INTO report_table4 (internal, name, calldate, calltime, callduration, direction, trunk, phonenumber, phonebook, cost, accountcode)" + vbCrLf + _
                "SELECT sec_log1.internal," & vbCrLf + _
                "COALESCE(U2.usr_name + ' ' + U2.usr_lastname, U1.usr_name + ' ' + U1.usr_lastname, '') AS name," & vbCrLf + _
                "--U1.usr_name + ' ' + U1.usr_lastname AS name1, --U2.usr_name + ' ' + U2.usr_lastname AS name2," & vbCrLf + _
                "CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) AS calldate, CONVERT(VARCHAR(8), sec_log1.calldatetime, 108) AS calltime," & vbCrLf + _
                "callduration, direction, trunk, phonenumber," & vbCrLf + _
                "ISNULL(pb_name + ' ' + pb_lastname + ' ' + pb_company, '') AS phonebook," & vbCrLf + _
                "cost, sec_log1.accountcode" & vbCrLf + _
                "FROM sec_log1 " & vbCrLf + _
                "LEFT JOIN int_main I ON sec_log1.internal = I.internal" & vbCrLf + _
                "LEFT JOIN acc_main A ON sec_log1.accountcode = A.accountcode" & vbCrLf + _
                "LEFT JOIN usr_internal UI ON UI.int_id = I.id" & vbCrLf + _
                "LEFT JOIN usr_accountcode UA ON UA.acc_id = A.id" & vbCrLf + _
                "LEFT JOIN usr_main U1 ON UI.usr_id = U1.id" & vbCrLf + _
                "LEFT JOIN usr_main U2 ON UA.usr_id = U2.id" & vbCrLf + _
                "LEFT JOIN pb_item ON sec_log1.phonenumber = pb_item.pb_phonenumber" & vbCrLf + _
                "WHERE (CONVERT(VARCHAR(10), sec_log1.calldatetime, 120) BETWEEN '" & Format(dtp_Tarih1.Value, "yyyy-MM-dd") & "' AND '" & Format(dtp_Tarih2.Value, "yyyy-MM-dd") & "')" & vbCrLf + _
                " AND CONVERT(VARCHAR(8), sec_log1.calldatetime, 108) >= '" & Format(dtp_Saat1.Value, "HH:mm:ss") & "' AND CONVERT(VARCHAR(8), sec_log1.calldatetime, 108) <= '" & Format(dtp_Saat2.Value, "HH:mm:ss") & "'" & vbCrLf + _
                " AND sec_log1.callduration >= '" & Format(dtp_Sure1.Value, "HH:mm:ss") & "' AND sec_log1.callduration <= '" & Format(dtp_Sure2.Value, "HH:mm:ss") & "'" & vbCrLf + _
                " AND sec_log1.cost >= " & strMinCost & " AND sec_log1.cost <= " & strMaxCost & vbCrLf + _
                " AND (" & strCalldirWhere & ") AND (" & strTrunkWhere & ") AND (" & strDahiliWhere & ") AND (" & strYetkikoduWhere & ") " & strPhonebookWhere & strIntWhere

            Case DatabaseType.SQLite
                ' The same listing in SQLite's words: "||" joins text (NULL when any part is NULL,
                ' as "+" does above) and SUBSTR cuts the date and the time out of the
                ' 'yyyy-MM-dd HH:mm:ss' text. The values are bound in the order of their "?" marks:
                ' dates, hours, durations, costs, lines, extensions, account codes, then the
                ' phonebook search values already in lstSearchValues.
                Dim lstValues As New ArrayList(New Object() {Format(dtp_Tarih1.Value, "yyyy-MM-dd"), Format(dtp_Tarih2.Value, "yyyy-MM-dd"), _
                    Format(dtp_Saat1.Value, "HH:mm:ss"), Format(dtp_Saat2.Value, "HH:mm:ss"), Format(dtp_Sure1.Value, "HH:mm:ss"), Format(dtp_Sure2.Value, "HH:mm:ss"), _
                    Val(strMinCost), Val(strMaxCost)})
                ' Uses the same columns, joins and name preference as the SQL Server text, with
                ' every filter value as a '?' mark. The three GetInSQL calls run left to right as
                ' the text is joined, so each appends its values to lstValues in the order its
                ' marks appear.
                strFinalSQL = "INSERT INTO report_table4 (internal, name, calldate, calltime, callduration, direction, trunk, phonenumber, phonebook, cost, accountcode)" + vbCrLf + _
                "SELECT sec_log1.internal," & vbCrLf + _
                "COALESCE(U2.usr_name || ' ' || U2.usr_lastname, U1.usr_name || ' ' || U1.usr_lastname, '') AS name," & vbCrLf + _
                "SUBSTR(sec_log1.calldatetime, 1, 10) AS calldate, SUBSTR(sec_log1.calldatetime, 12, 8) AS calltime," & vbCrLf + _
                "callduration, direction, trunk, phonenumber," & vbCrLf + _
                "COALESCE(pb_name || ' ' || pb_lastname || ' ' || pb_company, '') AS phonebook," & vbCrLf + _
                "cost, sec_log1.accountcode" & vbCrLf + _
                "FROM sec_log1 " & vbCrLf + _
                "LEFT JOIN int_main I ON sec_log1.internal = I.internal" & vbCrLf + _
                "LEFT JOIN acc_main A ON sec_log1.accountcode = A.accountcode" & vbCrLf + _
                "LEFT JOIN usr_internal UI ON UI.int_id = I.id" & vbCrLf + _
                "LEFT JOIN usr_accountcode UA ON UA.acc_id = A.id" & vbCrLf + _
                "LEFT JOIN usr_main U1 ON UI.usr_id = U1.id" & vbCrLf + _
                "LEFT JOIN usr_main U2 ON UA.usr_id = U2.id" & vbCrLf + _
                "LEFT JOIN pb_item ON sec_log1.phonenumber = pb_item.pb_phonenumber" & vbCrLf + _
                "WHERE (SUBSTR(sec_log1.calldatetime, 1, 10) BETWEEN ? AND ?)" & vbCrLf + _
                " AND SUBSTR(sec_log1.calldatetime, 12, 8) >= ? AND SUBSTR(sec_log1.calldatetime, 12, 8) <= ?" & vbCrLf + _
                " AND sec_log1.callduration >= ? AND sec_log1.callduration <= ?" & vbCrLf + _
                " AND sec_log1.cost >= ? AND sec_log1.cost <= ?" & vbCrLf + _
                " AND (" & strCalldirWhere & ") AND (" & GetInSQL("sec_log1.trunk", lstTrunkValues, lstValues) & ") AND (" & GetInSQL("sec_log1.internal", lstDahiliValues, lstValues) & _
                ") AND (" & GetInSQL("sec_log1.accountcode", lstYetkikoduValues, lstValues) & ") " & strPhonebookWhere & strIntWhere
                ' The fixed and list values go in front of the search values, whose marks come
                ' last in the text, so one list binds every mark in order.
                lstSearchValues.InsertRange(0, lstValues)

        End Select

        ' report_table4 is emptied first so the report shows only this run's rows; SQLite has no
        ' TRUNCATE, so it uses DELETE. If this step fails, Finish is reached without inserting or
        ' opening the report.
        cmdExecute = New OdbcCommand(IIf(cfgDatabaseType = DatabaseType.SQLite, "DELETE FROM report_table4", "TRUNCATE TABLE report_table4"), oc3)
        Try
            cmdExecute.ExecuteNonQuery()
        Catch exErrTrunc As Exception
            ErrorHandler(exErrTrunc, "frm_GorusmeListeleme->btn_Listele_Click")
            MessageBox.Show(myDictionary("An Error Occured While Truncating report_table4.") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & exErrTrunc.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo Finish
        End Try

        cmdExecute = New OdbcCommand(strFinalSQL, oc3)
        ' ODBC binds '?' marks by position, so the names p0, p1 and so on only need to be
        ' distinct; the order of lstSearchValues decides which value fills which mark.
        For intCount = 0 To lstSearchValues.Count - 1
            cmdExecute.Parameters.Add(New OdbcParameter("p" & intCount, lstSearchValues(intCount)))
        Next
        Try
            cmdExecute.ExecuteNonQuery()
        Catch exErrInsert As Exception
            ErrorHandler(exErrInsert, "frm_GorusmeListeleme->btn_Listele_Click")
            MessageBox.Show(myDictionary("An Error Occured While Inserting report_table4.") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & exErrInsert.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            GoTo Finish
        End Try

        ' rptGlobalReport, strRaporBasligi and strRaporKriterleri are not declared in this class;
        ' they are all set here before frm_Rapor is shown.
        rptGlobalReport = New rpt_Gorusme_Listesi
        strRaporBasligi = myDictionary("Call List")

        ' strRaporKriterleri is built as the text of a report formula: quoted literals joined with
        ' '&' and Chr(13) line breaks, opening with '=Selections=' on its own line.
        strRaporKriterleri = "Chr(13) & '=" & myDictionary("Selections") & "=' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Date Interval") & ": " & Format(dtp_Tarih1.Value, "dd/MM/yyyy") & " - " & Format(dtp_Tarih2.Value, "dd/MM/yyyy") & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Call Direction") & ": " & strDirectionSeltxt & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Call Type") & ": " & strCallTypeDisplay & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Time Interval") & ": " & Format(dtp_Saat1.Value, "HH:mm:ss") & " - " & Format(dtp_Saat2.Value, "HH:mm:ss") & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Duration Interval") & ": " & Format(dtp_Sure1.Value, "HH:mm:ss") & " - " & Format(dtp_Sure2.Value, "HH:mm:ss") & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Cost Interval") & ": " & strMinCost & " - " & strMaxCost & "' & Chr(13) & "
        ' Quotes in the department, user and extension lists are doubled so a name containing an
        ' apostrophe stays inside its quoted literal.
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Departments") & ": " & strDisplayDepartmentsList.Replace("'", "''") & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Users") & ": " & strDisplayUsersList.Replace("'", "''") & "' & Chr(13) & "
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Extensions") & ": " & strExtentionsList.Replace("'", "''") & "' & Chr(13) & "

        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("Accountcodes") & ": " & strDisplayAccountList & "' & Chr(13) & "

        ' The last segment ends without a trailing '& Chr(13) &', so the whole text closes as a
        ' complete expression.
        strRaporKriterleri = strRaporKriterleri & "'" & myDictionary("External Lines") & ": " & strDisplayTrunksList & "'"

        frmRaporGoster.Show()

Finish:
        ' Finish is reached after success and after either caught error, so the cursor is always
        ' restored.
        Me.Cursor = Cursors.Default

        dvDahililer = Nothing
        dvUsers = Nothing
        dvKullaniciDepartman = Nothing
        dvDepartmanlar = Nothing
    End Sub

    ''' <summary>
    ''' "strColumn IN (?, ?, ...)" with one mark for each of lstItems, whose values are added to
    ''' lstValues in that order; "1=1" (no filter) when lstItems is empty.
    ''' </summary>
    Private Function GetInSQL(ByVal strColumn As String, ByVal lstItems As ArrayList, ByVal lstValues As ArrayList) As String
        ' Returning before AddRange keeps lstValues free of values for a group that adds no mark.
        If (lstItems.Count = 0) Then Return "1=1"
        lstValues.AddRange(lstItems)
        ' Worked example: three items give Space(2), two spaces, each replaced by ', ?', so the
        ' result is 'col IN (?, ?, ?)'. One item gives Space(0), an empty string, and the result
        ' 'col IN (?)'.
        Return strColumn & " IN (?" & Replace(Space(lstItems.Count - 1), " ", ", ?") & ")"
    End Function

End Class
