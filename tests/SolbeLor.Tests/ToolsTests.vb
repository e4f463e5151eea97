''' <summary>
''' Tools and options: the call list, backup and restore, company settings, call-direction
''' patterns, mobile configuration and the password, each through its own dialog.
''' </summary>
Public Class ToolsTests

    ''' <summary>
    ''' Each of the six menu items is clicked in turn. Every dialog a click opens is recorded by its
    ''' caption and dismissed with Cancel, so the loop moves on. The expected array keeps the menu
    ''' order, so an item that opens the wrong dialog, or none, shows up as a mismatch at its own
    ''' position.
    ''' </summary>
    <Fact>
    Public Sub MenuItemsOpenTheirDialogs()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim lstSeen As New List(Of String)
        ' AddressOf binds the current item, so each WithDialogs call clicks one menu item and
        ' returns only the captions seen during that click.
        For Each mni As MenuItem In New MenuItem() {frm.mni_GorusmeListesi, frm.mni_YedeklemeAraci, frm.mni_FirmaAyarlari, frm.mni_AramaYonuAyarlari, frm.mni_MobilKonfigurasyonu, frm.mni_SifreDegistirme}
            lstSeen.AddRange(TestApp.WithDialogs(AddressOf mni.PerformClick, TestApp.Answer(DialogResult.Cancel)))
        Next
        Assert.Equal(New String() {"Call List", "Backup Tool", "Company Options", "Call Direction Options", "Mobile Configuration", "Change Password"}, lstSeen.ToArray())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub CallListFillsTheReportWithTheFilteredCalls()
        TestDb.Reset()
        ' Each of the two users gets one extension, 201 and 202. Account code 99 belongs to the
        ' first user only. Lines T1 and T2 are created, direction 3 accepts numbers matching 05*,
        ' and the phonebook holds one entry, for 02161234567.
        TestDb.ExecuteScript("INSERT INTO usr_main (id, usr_name, usr_lastname) VALUES (1, 'Ada', 'Lovelace');" & vbLf & _
            "INSERT INTO usr_main (id, usr_name, usr_lastname) VALUES (2, 'Bob', 'Smith');" & vbLf & _
            "INSERT INTO int_main (id, internal) VALUES (1, '201');" & vbLf & _
            "INSERT INTO int_main (id, internal) VALUES (2, '202');" & vbLf & _
            "INSERT INTO usr_internal (usr_id, int_id) VALUES (1, 1);" & vbLf & _
            "INSERT INTO usr_internal (usr_id, int_id) VALUES (2, 2);" & vbLf & _
            "INSERT INTO acc_main (id, accountcode) VALUES (1, '99');" & vbLf & _
            "INSERT INTO usr_accountcode (usr_id, acc_id) VALUES (1, 1);" & vbLf & _
            "INSERT INTO tnk_main (tnk_trunk, tnk_name) VALUES ('T1', 'Main');" & vbLf & _
            "INSERT INTO tnk_main (tnk_trunk, tnk_name) VALUES ('T2', 'Spare');" & vbLf & _
            "INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (3, '05*', 1);" & vbLf & _
            "INSERT INTO pb_item (pb_phonenumber, pb_name, pb_lastname, pb_company) VALUES ('02161234567', 'Ali', 'Veli', 'Acme');" & vbLf)
        ' The calls run from 3/5 to 4/2. The 4/2 call lies outside the March range set below, so
        ' it is never expected back. Several calls of extension 202 carry account code 99, which
        ' ties them to the first user's name in the report.
        TestDb.AddCall(#3/5/2024 10:00:00 AM#, "00:02:05", "201", "T1", "02161234567", 2.5)
        TestDb.AddCall(#3/6/2024 11:00:00 AM#, "00:01:00", "201", "T1", "02169999999", 1.0)
        TestDb.AddCall(#3/7/2024 10:00:00 AM#, "00:01:00", "201", "T1", "02161234567", 1.0, 1)
        TestDb.AddCall(#3/8/2024 10:00:00 AM#, "00:01:00", "202", "T1", "05321234567", 1.0, 0, "99")
        TestDb.AddCall(#4/2/2024 10:00:00 AM#, "00:01:00", "201", "T1", "02161234567", 1.0)
        TestDb.AddCall(#3/9/2024 10:00:00 AM#, "00:03:00", "202", "T2", "05321234567", 3.0, 0, "99")
        TestDb.AddCall(#3/9/2024 1:00:00 PM#, "00:01:00", "202", "T2", "05321234567", 3.0, 0, "99")
        TestDb.AddCall(#3/10/2024 10:00:00 AM#, "00:01:00", "202", "T2", "05321234567", 3.0)
        TestDb.AddCall(#3/11/2024 10:00:00 AM#, "00:01:00", "202", "T2", "05321234567", 0.2, 0, "99")
        TestDb.AddCall(#3/12/2024 10:00:00 AM#, "00:01:00", "202", "T2", "02161234567", 3.0, 0, "99")
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim dlg As New frm_GorusmeListeleme
        dlg.Show()
        dlg.dtp_Tarih1.Value = #3/1/2024#
        dlg.dtp_Tarih2.Value = #3/31/2024#

        ' Ada's outgoing calls to a phonebook name that starts with "Al".
        dlg.rad_YonDis.Checked = True
        dlg.clb_Kullanicilar.SetItemChecked(0, True)
        dlg.txt_Isim.Text = "Al*"
        ' Only one row is expected: the 3/5 call from extension 201 to the number in the
        ' phonebook. Its phonebook column joins the entry's name, last name and company. The empty
        ' last field shows the call had no account code.
        Assert.Equal("201|Ada Lovelace|2024-03-05|10:00:00|00:02:05|0|T1|Ali Veli Acme|2.5|", ListCalls(dlg))
        ' Pressing List also leaves the report object in the global rptGlobalReport, which is
        ' checked for its type and title.
        Assert.IsType(Of rpt_Gorusme_Listesi)(rptGlobalReport)
        Assert.Equal("Call List", rptGlobalReport.SummaryInfo.ReportTitle)

        ' Mobile calls of extension 202 on line T2 with account code 99 (Ada's), 09:00 to 12:00,
        ' costing 1 or more.
        dlg.rad_YonIcdis.Checked = True
        ' Unchecking the user and clearing the name pattern keeps the first filter from narrowing
        ' this one. The checks below pick the second extension, the second line and the only
        ' account code.
        dlg.clb_Kullanicilar.SetItemChecked(0, False)
        dlg.txt_Isim.Text = ""
        dlg.clb_Dahililer.SetItemChecked(1, True)
        dlg.clb_Hatlar.SetItemChecked(1, True)
        dlg.clb_YetkiKodlari.SetItemChecked(0, True)
        dlg.chk_CepTelefonu.Checked = True
        ' Only the time of day of these pickers can matter here, as the calls are dated 2024 while
        ' the pickers hold 2004.
        dlg.dtp_Saat1.Value = New Date(2004, 6, 18, 9, 0, 0)
        dlg.dtp_Saat2.Value = New Date(2004, 6, 18, 12, 0, 0)
        dlg.txt_Ucret1.Text = "1"
        ' Of the five calls of 202 on T2, the 3/9 13:00 call is after 12:00 and the 3/10 call has
        ' no account code. The 3/11 call costs 0.2, below 1, and the 3/12 call goes to a number
        ' outside 05*. Only 3/9 10:00 remains. Its name comes from the account code's user, its
        ' phonebook field is empty, and cost 3.0 prints as 3.
        Assert.Equal("202|Ada Lovelace|2024-03-09|10:00:00|00:03:00|0|T2||3|99", ListCalls(dlg))
        dlg.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub CallBackupThenRestoreGivesBackTheSameCalls()
        TestDb.Reset()
        ' The 3/31 11:30 PM call sits at the very end of the backed-up range. Only the April call
        ' is left after the backup, so that evening call must count as inside the range.
        TestDb.AddCall(#3/5/2024 10:00:00 AM#, "00:02:05", "201", "T1", "02161234567", 2.5, 0, "1234")
        TestDb.AddCall(#3/31/2024 11:30:00 PM#, "00:00:40", "202", "T2", "05321234567", 0.75, 1)
        TestDb.AddCall(#4/1/2024 9:00:00 AM#, "00:01:00", "201", "T1", "02161234567", 1.0)
        ' The compared columns leave out id, so restored rows only have to match in their call
        ' data. The trailing space lets ORDER BY be appended.
        Dim strColumns As String = "SELECT calldatetime, callduration, direction, internal, accountcode, trunk, phonenumber, cost, counter, internaltransfer FROM sec_log1 "
        Dim dtBefore As DataTable = TestDb.Rows(strColumns & "ORDER BY calldatetime")
        Dim strFile As String = IO.Path.Combine(TestDb.Folder, "calls.ceb")
        ' A file left by an earlier run is removed, so the file checked below can only be the one
        ' this run writes.
        If IO.File.Exists(strFile) Then IO.File.Delete(strFile)
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim dlg As New frm_YedeklemeAraci
        dlg.Show()
        ' The file dialogs start in the test's folder (Mono's default, the desktop, may not exist).
        dlg.sfd_BackupFile.InitialDirectory = TestDb.Folder
        dlg.ofd_BackupFile.InitialDirectory = TestDb.Folder
        dlg.dtp_Tarih1.Value = #3/1/2024#
        dlg.dtp_Tarih2.Value = #3/31/2024#

        ' Back up March into calls.ceb and delete it (both confirmations answered Yes).
        Dim lstSeen As List(Of String) = TestApp.WithDialogs(Sub() TestApp.CallMember(dlg, "btn_GorusmeYedekle_Click", dlg.btn_GorusmeYedekle, EventArgs.Empty), _
            Sub(f As Form) AnswerFileDialogOr(dlg.sfd_BackupFile, f, strFile, DialogResult.Yes))
        ' Only the last message is checked, since the confirmation questions come before it.
        Assert.Equal("Information: Backup file is successfuly created", lstSeen(lstSeen.Count - 1))
        ' The backup file begins with the three ASCII letters CEB.
        Assert.Equal("CEB", Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(strFile), 0, 3))
        ' One row is left: both March calls were deleted, and the April call outside the range
        ' stayed.
        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM sec_log1")))

        ' A restore answered No at "will be deleted, then restored?" changes nothing and leaves no
        ' transaction open.
        Restore(dlg, strFile, DialogResult.No)
        ' Still one row, so answering No stopped the restore before it wrote anything.
        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM sec_log1")))
        AssertProgramWriteIsSeen("05320000001")

        ' Restore it.
        lstSeen = Restore(dlg, strFile, DialogResult.Yes)
        ' After Yes, both March calls are back beside the April one, three rows in all.
        Assert.Equal("Information: Backup file is successfuly restored", lstSeen(lstSeen.Count - 1))
        Dim dtAfter As DataTable = TestDb.Rows(strColumns & "ORDER BY calldatetime")
        Assert.Equal(dtBefore.Rows.Count, dtAfter.Rows.Count)
        ' Rows are compared in calldatetime order, value by value, counter and internaltransfer
        ' included.
        For i As Integer = 0 To dtBefore.Rows.Count - 1
            Assert.Equal(dtBefore.Rows(i).ItemArray, dtAfter.Rows(i).ItemArray)
        Next
        dlg.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub TableBackupThenRestoreOverwritesTheDefinitions()
        TestDb.Reset()
        ' Each table gets one row, with letters outside ASCII in a last name and a company, so a
        ' table's first row is its whole content.
        TestDb.ExecuteScript("INSERT INTO dep_main (department) VALUES ('Sales');" & vbLf & _
            "INSERT INTO usr_main (usr_name, usr_lastname, usr_email) VALUES ('Ada', 'Müller', 'ada@example.com');" & vbLf & _
            "INSERT INTO int_main (internal, int_typeid) VALUES ('201', 2);" & vbLf & _
            "INSERT INTO acc_main (accountcode) VALUES ('1234');" & vbLf & _
            "INSERT INTO tnk_main (tnk_trunk, tnk_name, tnk_minduration, tnk_typeid) VALUES ('T1', 'Main', 5, 2);" & vbLf & _
            "INSERT INTO pb_item (pb_phonenumber, pb_name, pb_company) VALUES ('02161234567', 'Ali', 'Café');" & vbLf)
        ' This order fixes the order of lstBefore, which the loop after the restore follows by
        ' index.
        Dim strTables() As String = {"dep_main", "usr_main", "int_main", "acc_main", "tnk_main", "pb_item"}
        Dim lstBefore As New List(Of DataTable)
        For Each strTable As String In strTables
            lstBefore.Add(TestDb.Rows("SELECT * FROM " & strTable & " ORDER BY id"))
        Next
        Dim strFile As String = IO.Path.Combine(TestDb.Folder, "tables.ceb")
        If IO.File.Exists(strFile) Then IO.File.Delete(strFile)
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim dlg As New frm_YedeklemeAraci
        dlg.Show()
        ' The file dialogs start in the test's folder (Mono's default, the desktop, may not exist).
        dlg.sfd_BackupFile.InitialDirectory = TestDb.Folder
        dlg.ofd_BackupFile.InitialDirectory = TestDb.Folder

        ' This backup takes no date range. The save dialog gets the file name, and any message box
        ' is answered OK.
        TestApp.WithDialogs(Sub() TestApp.CallMember(dlg, "btn_DigerYedekle_Click", dlg.btn_DigerYedekle, EventArgs.Empty), _
            Sub(f As Form) AnswerFileDialogOr(dlg.sfd_BackupFile, f, strFile, DialogResult.OK))
        ' The data is changed after the backup: the user renamed, the extension and the line
        ' deleted. The restore therefore has both altered and missing rows to put back.
        TestDb.ExecuteScript("UPDATE usr_main SET usr_name = 'Eve';" & vbLf & "DELETE FROM int_main;" & vbLf & "DELETE FROM tnk_main;" & vbLf)
        ' Cancel at "Do you want to overwrite the existing data?" leaves no transaction open.
        Restore(dlg, strFile, DialogResult.Cancel)
        AssertProgramWriteIsSeen("05320000002")
        ' "Do you want to overwrite the existing data?" Yes.
        Dim lstSeen As List(Of String) = Restore(dlg, strFile, DialogResult.Yes)

        Assert.Equal("Information: Backup file is successfuly restored", lstSeen(lstSeen.Count - 1))
        ' Letters outside ASCII come back as they were ("Müller", "Café").
        For i As Integer = 0 To strTables.Length - 1
            Dim dtAfter As DataTable = TestDb.Rows("SELECT * FROM " & strTables(i) & " ORDER BY id")
            Assert.Equal(lstBefore(i).Rows.Count, dtAfter.Rows.Count)
            ' ItemArray comes from SELECT *, so id is compared too, and the restored rows must
            ' keep their old ids.
            Assert.Equal(lstBefore(i).Rows(0).ItemArray, dtAfter.Rows(0).ItemArray)
        Next

        ' A damaged backup file ends in an error message, and the tool can be used again.
        Dim strDamaged As String = IO.Path.Combine(TestDb.Folder, "damaged.ceb")
        ' The file starts with CEB and three zero bytes, but the rest is plain text rather than
        ' zlib data.
        IO.File.WriteAllBytes(strDamaged, Text.Encoding.ASCII.GetBytes("CEB" & New String(Chr(0), 3) & "dnot zlib data"))
        lstSeen = Restore(dlg, strDamaged, DialogResult.OK)
        Assert.StartsWith("Error!: An Error Occured While Opening A File", lstSeen(lstSeen.Count - 1))
        ' An enabled restore button after the error shows the failure path hands the tool back to
        ' the user.
        Assert.True(dlg.btn_YedektenGeriYukle.Enabled)
        dlg.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub CompanySettingsSaveTheNameCountryAndCity()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim dlg As New frm_SirketAyarlari
        dlg.Show()
        ' A freshly reset database opens the dialog on these two values.
        Assert.Equal("Turkey", dlg.cmb_Ulke.Text)
        Assert.Equal("Istanbul", dlg.cmb_Sehir.Text)

        dlg.txt_SirketIsmi.Text = "Acme Ltd"
        ' Selecting the country by its exact text refills the city list. For this country the list
        ' holds two cities, with London first.
        dlg.cmb_Ulke.SelectedIndex = dlg.cmb_Ulke.FindStringExact("United Kingdom")
        Assert.Equal(2, dlg.cmb_Sehir.Items.Count)
        Assert.Equal("London", dlg.cmb_Sehir.Items(0).ToString())
        ' Index 1 is the second city, which reopening the dialog shows as Manchester.
        dlg.cmb_Sehir.SelectedIndex = 1
        Dim lstSeen As List(Of String) = TestApp.WithDialogs(Sub() TestApp.CallMember(dlg, "btn_Kaydet_Click", dlg.btn_Kaydet, EventArgs.Empty), TestApp.Answer(DialogResult.OK))
        Assert.Equal(New String() {"Information: Changes are successfully saved"}, lstSeen.ToArray())
        ' Row 1 of sec_main holds the name with the ids of the chosen country and city, 2 and 5 as
        ' this database numbers them.
        Assert.Equal(New Object() {"Acme Ltd", 2, 5}, TestDb.Rows("SELECT sec_name, cou_id, cou_item_id FROM sec_main WHERE id = 1").Rows(0).ItemArray)
        dlg.Close()

        ' Opened again, it shows what was saved.
        dlg = New frm_SirketAyarlari
        dlg.Show()
        Assert.Equal("Acme Ltd", dlg.txt_SirketIsmi.Text)
        Assert.Equal("Manchester", dlg.cmb_Sehir.Text)
        dlg.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DirectionPatternsAreSavedAndSelectTheCallsOfTheirType()
        TestDb.Reset()
        ' The three calls differ only in the dialled number: one starts 0532, one starts 0500 and
        ' one starts 0216.
        TestDb.AddCall(#3/5/2024 10:00:00 AM#, "00:01:00", "201", "T1", "05321234567", 1.0)
        TestDb.AddCall(#3/5/2024 11:00:00 AM#, "00:01:00", "201", "T1", "05001234567", 1.0)
        TestDb.AddCall(#3/5/2024 12:00:00 PM#, "00:01:00", "201", "T1", "02161234567", 1.0)
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim dlg As New frm_AramaYonuAyarlari
        dlg.Show()

        ' Mobile phone: numbers of 05 and at least two more digits, but not 0500...
        dlg.lsb_AramaTipleri.SelectedIndex = 3
        ' Rows go straight into the shared datasets dtsAccepted and dtsRefused, which the dialog
        ' writes out on save as accepted 1 and 0.
        dtsAccepted.Tables(0).Rows.Add("05##*")
        dtsRefused.Tables(0).Rows.Add("0500*")
        TestApp.WithDialogs(Sub() TestApp.CallMember(dlg, "btn_Kaydet_Click", dlg.btn_Kaydet, EventArgs.Empty), TestApp.Answer(DialogResult.OK))

        ' Ordering by accepted descending puts the accepted pattern first.
        Dim dt As DataTable = TestDb.Rows("SELECT direction, pattern, accepted FROM dir_pattern ORDER BY accepted DESC")
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal(New Object() {3, "05##*", 1}, dt.Rows(0).ItemArray)
        Assert.Equal(New Object() {3, "0500*", 0}, dt.Rows(1).ItemArray)
        ' GetDirectionSQLEx(3) builds a WHERE condition from the saved patterns. 05321234567
        ' matches 05##*. 05001234567 matches it too but is refused by 0500*. 02161234567 matches
        ' nothing, so one number is left.
        Assert.Equal("05321234567", TestDb.Scalar("SELECT phonenumber FROM sec_log1 WHERE " & GetDirectionSQLEx(3)))
        ' A type with refused patterns only takes every call that they do not refuse.
        TestDb.Execute("INSERT INTO dir_pattern (direction, pattern, accepted) VALUES (4, '0500*', 0)")
        ' Direction 4 has only the refused 0500*, so the 0532 and 0216 calls are counted and the
        ' 0500 call is not: 2.
        Assert.Equal(2L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM sec_log1 WHERE " & GetDirectionSQLEx(4))))
        ' The row written straight to dir_pattern does not reach the dialog's dataset, which still
        ' holds the one pattern added above.
        Assert.Equal(1, dtsAccepted.Tables(0).Rows.Count)
        dlg.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub MobileConfigurationLinksTheNumberAndCreatesItsLineAndExtension()
        TestDb.Reset()
        ' The seed has one user, one operator with one tariff, and one mobile number with no user
        ' yet.
        TestDb.ExecuteScript("INSERT INTO usr_main (id, usr_name, usr_lastname) VALUES (1, 'Ada', 'Lovelace');" & vbLf & _
            "INSERT INTO blOperator (operator_key, name) VALUES ('0b0e2c1a-0000-4000-8000-000000000001', 'Telco');" & vbLf & _
            "INSERT INTO blTariffDescription (tariff_key, operator_key, name) VALUES ('7a1d3f00-0000-4000-8000-000000000002', '0b0e2c1a-0000-4000-8000-000000000001', 'Standard');" & vbLf & _
            "INSERT INTO mobile_number (number) VALUES ('05321234567');" & vbLf)
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim dlg As New frm_MobilKonfigurasyonu
        dlg.Show()
        ' A number with no user is listed with (Unassigned) after it.
        Assert.Equal("05321234567 (Unassigned)", dlg.lst_MobilNumaralar.Text)

        dlg.clb_Kullanici.SelectedIndex = dlg.clb_Kullanici.FindStringExact("Ada Lovelace")
        ' The tariff is shown as operator name, a dash, then tariff name.
        dlg.clb_UcretTarifesi.SelectedIndex = dlg.clb_UcretTarifesi.FindStringExact("Telco - Standard")
        Dim lstSeen As List(Of String) = TestApp.WithDialogs(Sub() TestApp.CallMember(dlg, "btn_Kaydet_Click", dlg.btn_Kaydet, EventArgs.Empty), TestApp.Answer(DialogResult.OK))

        ' A successful save opens no message box at all.
        Assert.Empty(lstSeen)
        ' The number row gets the user id and the keys of both the chosen tariff and its operator.
        Assert.Equal(New Object() {1, "0b0e2c1a-0000-4000-8000-000000000001", "7a1d3f00-0000-4000-8000-000000000002"}, TestDb.Rows("SELECT application_user_id, operator_key, tariff_key FROM mobile_number").Rows(0).ItemArray)
        ' Saving also creates a line whose trunk code and phone number are the mobile number. The
        ' line is named after the user with GSM added, with type 5 and the tariff key.
        Assert.Equal(New Object() {"Ada Lovelace GSM", "05321234567", 5, "7a1d3f00-0000-4000-8000-000000000002"}, TestDb.Rows("SELECT tnk_name, tnk_phonenumber, tnk_typeid, tariff_key FROM tnk_main WHERE tnk_trunk = '05321234567'").Rows(0).ItemArray)
        ' Saving also creates an extension named as the number, linked to user 1 through
        ' usr_internal.
        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT usr_id FROM usr_internal JOIN int_main ON int_main.id = usr_internal.int_id WHERE internal = '05321234567'")))
        ' The list entry loses its (Unassigned) mark, and the user list shows who was assigned.
        Assert.Equal("05321234567", dlg.lst_MobilNumaralar.Text)
        Assert.Equal("Ada Lovelace", dlg.clb_Kullanici.Text)
        dlg.Close()
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub PasswordChangeRefusesAWrongOldOrAnEmptyNewPasswordThenWritesTheNewHash()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' Mono gives every handle of a key one shared state and drops it when any handle closes,
        ' as the dialog does with its own, so each step opens the key anew.
        Dim regKey As Func(Of Microsoft.Win32.RegistryKey) = Function() Microsoft.Win32.Registry.LocalMachine.CreateSubKey("SOFTWARE\Prirara\ZalsalioEasy")
        ' The value held before the test is read first; Nothing means none existed.
        Dim objSaved As Object = regKey().GetValue("Password")
        Dim dlg As New frm_SifreDegistirme
        dlg.Show()
        Try
            ' The stored password is a GenerateHash result, so the old password typed in is
            ' checked against this known hash.
            regKey().SetValue("Password", GenerateHash("zalsalio"))
            ' A single warning means the wrong old password stopped the change before the new
            ' fields were used.
            Assert.Equal("Warning!: Old password is incorrect", Submit(dlg, "wrong", "s3cret", "s3cret"))
            ' Even with the right old password, empty new fields are refused.
            Assert.Equal("Warning!: Re-enter 'New Password' and 'Repeat New Password' fields", Submit(dlg, "zalsalio", "", ""))
            ' Neither refused attempt changed the stored hash.
            Assert.Equal(GenerateHash("zalsalio"), regKey().GetValue("Password"))
            Assert.Equal("Information: Password is successfully changed", Submit(dlg, "zalsalio", "s3cret", "s3cret"))
            ' A successful change stores the hash of the new password, never its text.
            Assert.Equal(GenerateHash("s3cret"), regKey().GetValue("Password"))
        Finally
            ' The registry value is put back as it was.
            If objSaved Is Nothing Then regKey().DeleteValue("Password", False) Else regKey().SetValue("Password", objSaved)
            dlg.Close()
            frm.Dispose()
        End Try
    End Sub

    <Fact>
    Public Sub ZLibDataRoundTripsAndReadsTheMachinesZLib()
        Dim zlib As New cls_zLib
        Dim bytData() As Byte = Text.Encoding.ASCII.GetBytes("sec_log1,2024-03-01,2024-03-31,2" & vbCr & "calldatetime,callduration" & vbCr)
        Dim bytPacked() As Byte = CType(zlib.funcCompByteArray(bytData).byteResult, Byte())
        ' The packed data opens with 78 9C, the zlib header for a 32K window at the default
        ' compression level.
        Assert.Equal(New Byte() {&H78, &H9C}, New Byte() {bytPacked(0), bytPacked(1)})
        ' Decompression is told the original length, 59 bytes here, and must give back exactly the
        ' input.
        Assert.Equal(bytData, CType(zlib.funcDecompByteArray(bytPacked, bytData.Length).byteResult, Byte()))
        ' "CEB test" as the machine's zlib packs it, followed by the spare bytes restore reads.
        Dim bytMachine() As Byte = {&H78, &H9C, &H73, &H76, &H75, &H52, &H28, &H49, &H2D, &H2E, &H1, &H0, &HA, &H88, &H2, &HAB, 0, 0, 0}
        ' With 8 as the expected length, only the first 8 bytes of output are taken, so the spare
        ' bytes after the stream do no harm.
        Assert.Equal("CEB test", Text.Encoding.ASCII.GetString(CType(zlib.funcDecompByteArray(bytMachine, 8).byteResult, Byte())))
    End Sub

    ''' <summary>
    ''' Presses List on the call list and gives back the rows of report_table4, one
    ''' "internal|name|calldate|calltime|callduration|direction|trunk|phonebook|cost|accountcode" a
    ''' line; the report window it opened is closed.
    ''' </summary>
    Private Function ListCalls(ByVal dlg As frm_GorusmeListeleme) As String
        Dim lstRows As New List(Of String)
        ' The List handler is called by name and fills report_table4, which the rest of this
        ' function reads back.
        TestApp.CallMember(dlg, "btn_Listele_Click", dlg.btn_Listele, EventArgs.Empty)
        ' The report window is found by its form name among the open forms and closed, so it does
        ' not outlive the press.
        Application.OpenForms("frm_Rapor").Close()
        For Each drRow As DataRow In TestDb.Rows("SELECT internal, name, calldate, calltime, callduration, direction, trunk, phonebook, cost, accountcode FROM report_table4").Rows
            ' Every value goes through CStr, so 2.5 gives 2.5 and 3.0 gives 3. Fields are joined
            ' with | in the SELECT's column order.
            lstRows.Add(String.Join("|", Array.ConvertAll(drRow.ItemArray, Function(objValue) CStr(objValue))))
        Next
        ' Rows are joined with line feeds, so one matching call gives a single line with no
        ' separator.
        Return String.Join(vbLf, lstRows.ToArray())
    End Function

    ''' <summary>Fills the three password boxes, presses Submit and gives back the messages seen.</summary>
    Private Function Submit(ByVal dlg As frm_SifreDegistirme, ByVal strOld As String, ByVal strNew As String, ByVal strRepeat As String) As String
        dlg.txt_EskiSifre.Text = strOld
        dlg.txt_YeniSifre.Text = strNew
        dlg.txt_YeniSifreTekrar.Text = strRepeat
        ' The messages of one press are joined with " / ", so a lone message comes back unchanged.
        ' Every message box is answered OK.
        Return String.Join(" / ", TestApp.WithDialogs(Sub() TestApp.CallMember(dlg, "btn_Onayla_Click", dlg.btn_Onayla, EventArgs.Empty), TestApp.Answer(DialogResult.OK)).ToArray())
    End Function

    ''' <summary>Restores strFile with the tool's button; its questions are answered drResult.</summary>
    Private Function Restore(ByVal dlg As frm_YedeklemeAraci, ByVal strFile As String, ByVal drResult As DialogResult) As List(Of String)
        ' The open dialog gets the file name, and every question the restore asks gets the same
        ' answer, drResult.
        Return TestApp.WithDialogs(Sub() TestApp.CallMember(dlg, "btn_YedektenGeriYukle_Click", dlg.btn_YedektenGeriYukle, EventArgs.Empty), _
            Sub(f As Form) AnswerFileDialogOr(dlg.ofd_BackupFile, f, strFile, drResult))
    End Function

    ''' <summary>
    ''' A write on the program's connection, as the next job makes one, is seen at once on another
    ''' connection: it is not while a transaction is left open on oc1.
    ''' </summary>
    Private Sub AssertProgramWriteIsSeen(ByVal strMobileNumber As String)
        ' The insert runs on oc1, the program's own connection, with the number passed as an ODBC
        ' parameter.
        Using cmd As New OdbcCommand("INSERT INTO mobile_number (number) VALUES (?)", oc1)
            cmd.Parameters.Add(New OdbcParameter("", strMobileNumber))
            cmd.ExecuteNonQuery()
        End Using
        ' TestDb.Scalar reads through another connection. A count of 1 means the insert was
        ' visible at once, not held in an open transaction.
        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM mobile_number WHERE number = ?", strMobileNumber)))
    End Sub

    ''' <summary>
    ''' Answers the window of file dialog fd as a user does: the file name typed into its name box
    ''' and its Save/Open button pressed. Any other window (a message box) is answered drResult.
    ''' </summary>
    Private Sub AnswerFileDialogOr(ByVal fd As FileDialog, ByVal f As Form, ByVal strFile As String, ByVal drResult As DialogResult)
        ' A window whose caption differs from the file dialog's title is taken to be a message
        ' box.
        If f.Text <> fd.Title Then
            TestApp.Answer(drResult)(f)
            Return
        End If
        Dim flgPrivate As Reflection.BindingFlags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
        ' The name box and the Save/Open button are private fields of FileDialog, reached through
        ' reflection because the dialog exposes neither.
        Dim btnOpenSave As Button = CType(GetType(FileDialog).GetField("openSaveButton", flgPrivate).GetValue(fd), Button)
        CType(GetType(FileDialog).GetField("fileNameComboBox", flgPrivate).GetValue(fd), ComboBox).Text = strFile
        ' Pressed from the dialog's own message loop, so a message box it opens is answered too.
        f.BeginInvoke(New MethodInvoker(AddressOf btnOpenSave.PerformClick))
    End Sub

End Class
