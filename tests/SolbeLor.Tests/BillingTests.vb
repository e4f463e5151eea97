Public Class BillingTests

    Private Const cTariffA As String = "aaaaaaaa-0000-0000-0000-000000000001"
    Private Const cTariffB As String = "bbbbbbbb-0000-0000-0000-000000000002"
    Private Const cTableA As String = "aaaaaaaa-1111-0000-0000-000000000001"
    Private Const cTableB As String = "bbbbbbbb-1111-0000-0000-000000000002"

    ''' <summary>An operator with a tariff whose prefix table starts on a date.</summary>
    Private Sub AddTariff(ByVal strTariffKey As String, ByVal strName As String, ByVal strStartDate As String, ByVal strPrefixKey As String, Optional ByVal intContinuous As Integer = 1)
        TestDb.Execute("INSERT OR IGNORE INTO blOperator (operator_key, name) VALUES ('op', 'Operator')")
        TestDb.Execute("INSERT OR IGNORE INTO blTariffDescription (tariff_key, operator_key, name) VALUES (?, 'op', ?)", strTariffKey, strName)
        TestDb.Execute("INSERT INTO blTariff (tariff_key, start_date, prefix_key, continuous) VALUES (?, ?, ?, ?)", strTariffKey, strStartDate, strPrefixKey, intContinuous)
    End Sub

    Private Sub AddPrice(ByVal strPrefixKey As String, ByVal strPrefix As String, ByVal strStart As String, ByVal strEnd As String, ByVal dblPulse As Double, ByVal dblCost As Double)
        TestDb.Execute("INSERT INTO blPrefix (prefix_key, prefix, start_time, end_time, pulse, cost) VALUES (?, ?, ?, ?, ?, ?)", strPrefixKey, strPrefix, strStart, strEnd, dblPulse, dblCost)
    End Sub

    ''' <summary>
    ''' A fresh database where tariff A uses price table A from 2024-01-01, and the billing
    ''' connection opened as the start-up opens it, for CalculateCost alone.
    ''' </summary>
    Private Sub StartTariffA()
        TestDb.Reset()
        AddTariff(cTariffA, "Tariff", "2024-01-01", cTableA)
        ConnectDB("DSN=zalsalioeasy_billing", oc2)
    End Sub

    <Fact>
    Public Sub BillingToolRecostsTheChosenCallsWithEachLinesTariff()
        TestDb.Reset()
        AddTariff(cTariffA, "Line tariff", "2024-01-01", cTableA)
        AddTariff(cTariffB, "Default tariff", "2024-01-01", cTableB)
        AddPrice(cTableA, "0", "00:00", "23:59", 60, 1)
        AddPrice(cTableB, "0", "00:00", "23:59", 60, 2)
        TestDb.Execute("INSERT INTO tnk_main (tnk_trunk, tariff_key, billing_type) VALUES ('T1', ?, 0)", cTariffA)
        TestDb.Execute("INSERT INTO tnk_main (tnk_trunk, tariff_key, billing_type) VALUES ('T2', NULL, 0)")
        TestDb.Execute("INSERT INTO tnk_main (tnk_trunk, tariff_key, billing_type) VALUES ('T3', ?, 1)", cTariffA)
        TestDb.AddCall(#3/5/2024 10:00:00 AM#, "00:02:30", "201", "T1", "05321234567", 9.9)
        TestDb.AddCall(#3/5/2024 2:00:00 PM#, "00:02:30", "201", "T2", "05321234567", 9.9)
        TestDb.AddCall(#3/6/2024 11:00:00 AM#, "00:02:30", "201", "T3", "05321234567", 9.9)
        TestDb.Execute("UPDATE sec_log1 SET counter = 4 WHERE trunk = 'T3'")
        TestDb.AddCall(#3/6/2024 11:00:00 AM#, "00:02:30", "201", "T1", "05321234567", 9.9, 1)
        TestDb.AddCall(#4/1/2024 9:00:00 AM#, "00:02:30", "201", "T1", "05321234567", 9.9)
        Dim frm As frm_Main = TestApp.StartMainForm()

        TestApp.WithDialogs(Sub() frm.mni_UcretlendirmeAraci.PerformClick(), _
            Sub(f As Form)
                Dim frmTool As frm_UcretlendirmeAraci = CType(f, frm_UcretlendirmeAraci)
                frmTool.chk_TarihAraligiEtkin.Checked = True
                frmTool.dtp_Tarih1.Value = #3/1/2024#
                frmTool.dtp_Tarih2.Value = #3/31/2024#
                For Each itm As clsItemData In frmTool.cmb_Ucretlendirme.Items
                    If itm.ItemData = cTariffB Then frmTool.cmb_Ucretlendirme.SelectedItem = itm
                Next
                frmTool.btn_YenidenUcretleriHesapla.PerformClick()
                Assert.Equal({"3", "3"}, {frmTool.lbl_HesaplananAdet.Text, CStr(frmTool.epr_Billing.Value)})
                f.Close()
            End Sub)

        Dim dt As DataTable = TestDb.Rows("SELECT cost FROM sec_log1 ORDER BY id")
        Assert.Equal({3.0, 6.0, 4.0, 9.9, 9.9}, {dt.Rows(0)("cost"), dt.Rows(1)("cost"), dt.Rows(2)("cost"), dt.Rows(3)("cost"), dt.Rows(4)("cost")})
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' March 2024 chosen on the main window's simulator, with local, long-distance and GSM calls and
    ''' their costs, and for local calls a tariff with a day and a night price. The main window's Load creates the
    ''' simulator first, so its Load runs before the start-up's SetLanguage and InitOperatorSecici; the
    ''' form is not shown here, so this keeps that order.
    ''' </summary>
    Private Function StartSimulator() As frm_Main
        TestDb.Reset()
        TestDb.ExecuteScript("INSERT INTO dir_pattern VALUES (0, '#######', 1);" & vbLf & "INSERT INTO dir_pattern VALUES (1, '02*', 1);" & vbLf & _
                             "INSERT INTO dir_pattern VALUES (2, '00*', 1);" & vbLf & "INSERT INTO dir_pattern VALUES (3, '05*', 1);" & vbLf)
        AddTariff(cTariffA, "Alternative", "2024-01-01", cTableA)
        AddPrice(cTableA, "2", "08:00", "17:59", 60, 0.1)
        AddPrice(cTableA, "2", "18:00", "07:59", 60, 0.05)
        AddPrice(cTableA, "05", "00:00", "23:59", 30, 0.2)
        TestDb.AddCall(#3/5/2024 10:00:00 AM#, "00:05:00", "201", "T1", "2161234", 1.5)
        TestDb.AddCall(#3/5/2024 2:30:00 PM#, "00:01:00", "201", "T1", "2169999", 0.5)
        TestDb.AddCall(#3/6/2024 9:00:00 AM#, "00:02:00", "201", "T1", "05321234567", 3)
        TestDb.AddCall(#3/7/2024 9:00:00 AM#, "00:02:00", "201", "T1", "02121234567", 2)
        TestDb.AddCall(#4/1/2024 9:00:00 AM#, "00:02:00", "201", "T1", "2161234", 7)
        Dim frm As frm_Main = TestApp.StartMainForm()
        TestApp.CallMember(frm.OperatorSecici1, "OperatorSecici_Load", frm.OperatorSecici1, EventArgs.Empty)
        frm.OperatorSecici1.SetLanguage()
        frm.OperatorSecici1.InitOperatorSecici()
        frm.OperatorSecici1.cmb_Ay.SelectedIndex = 2
        frm.OperatorSecici1.cmb_Yil.SelectedIndex = Year(Now) - 2024
        frm.OperatorSecici1.cmb_Sehirici.SelectedIndex = 1
        Return frm
    End Function

    <Fact>
    Public Sub OperatorSimulatorShowsTheMonthRepricesItUnderTheChosenTariffAndExportsIt()
        Dim frm As frm_Main = StartSimulator()
        Dim ctl As OperatorSecici = frm.OperatorSecici1
        Assert.Equal("March", ctl.cmb_Ay.Text)
        Assert.Equal({"2.00", "2.00", "0.00", "3.00", "7.00"}, {ctl.lbl_SehiriciMevcut.Text, ctl.lbl_SehirlerarasiMevcut.Text, ctl.lbl_MilletlerarasiMevcut.Text, ctl.lbl_GSMMevcut.Text, ctl.lbl_MevcutToplam.Text})

        ctl.cmb_GSM.SelectedIndex = 1
        TestApp.CallMember(ctl, "btn_Hesapla_Click", ctl.btn_Hesapla, EventArgs.Empty)
        Assert.Equal({"0.60", "0.00", "0.80", "1.40", "3.60"}, {ctl.lbl_SehiriciHesaplanan.Text, ctl.lbl_SehirlerarasiHesaplanan.Text, ctl.lbl_GSMHesaplanan.Text, ctl.lbl_HesaplananToplam.Text, ctl.lbl_FarkToplam.Text})
        Assert.Equal(7.0, CDbl(TestDb.Scalar("SELECT SUM(cost) FROM sec_log1 WHERE calldatetime < '2024-04-01'")), 6)

        Dim strFile As String = IO.Path.Combine(TestDb.Folder, "operator.xls")
        ' The save dialog starts in the test's folder (Mono's default, the desktop, may not exist).
        ctl.sfd_ExcelFile.InitialDirectory = TestDb.Folder
        TestApp.WithDialogs(Sub() TestApp.CallMember(ctl, "btn_ExceleAktar_Click", ctl.btn_ExceleAktar, EventArgs.Empty), Sub(f As Form) SaveAs(f, strFile))
        Dim strLines() As String = IO.File.ReadAllText(strFile).Split(New String() {vbCrLf}, StringSplitOptions.None)
        Assert.Equal("=""Date""" & vbTab & "=""March 2024""", strLines(0))
        Assert.Equal("=""Local""" & vbTab & "=""Operator - Alternative""" & vbTab & "=2.00" & vbTab & "=0.60" & vbTab & "=1.40", strLines(3))
        Assert.Equal("=""Total""" & vbTab & "=""""" & vbTab & "=7.00" & vbTab & "=1.40" & vbTab & "=3.60", strLines(7))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub OperatorSimulatorCalculatePressedAgainCancels()
        Dim frm As frm_Main = StartSimulator()
        Dim ctl As OperatorSecici = frm.OperatorSecici1
        ' The second press is posted; the run handles it when it pumps messages after its first call.
        Assert.NotEqual(IntPtr.Zero, ctl.Handle)
        ctl.BeginInvoke(Sub() TestApp.CallMember(ctl, "btn_Hesapla_Click", ctl.btn_Hesapla, EventArgs.Empty))
        TestApp.CallMember(ctl, "btn_Hesapla_Click", ctl.btn_Hesapla, EventArgs.Empty)
        Assert.Equal({"0.00", "0.00", "Calculate", "True"}, {ctl.lbl_SehiriciHesaplanan.Text, ctl.lbl_HesaplananToplam.Text, ctl.btn_Hesapla.Text, CStr(ctl.cmb_Sehirici.Enabled)})
        Assert.False(blnOperatorBillingProcess)
        frm.Dispose()
    End Sub

    ''' <summary>CalculateCost under tariff A for a call on 2024-03-05, rounded to six places.</summary>
    Private Function Cost(ByVal strTime As String, ByVal strDuration As String, ByVal strPhonenumber As String, Optional ByVal intCounter As Integer = 0, Optional ByVal intBillingType As Integer = 0, Optional ByVal blnInternalTransfer As Boolean = False, Optional ByVal strTariffKey As String = cTariffA) As Double
        Return Math.Round(CalculateCost("2024-03-05", strTime, strDuration, intCounter, strPhonenumber, strTariffKey, blnInternalTransfer, intBillingType), 6)
    End Function

    <Fact>
    Public Sub CalculateCostTakesTheLongestPrefixInTheWindowOfTheCallsStart()
        StartTariffA()
        AddPrice(cTableA, "0", "00:00", "23:59", 60, 1)
        AddPrice(cTableA, "0212", "08:00", "17:59", 60, 2)
        AddPrice(cTableA, "0212", "1800", "0759", 60, 0.5)

        ' The longest prefix that starts the number; none, or no tariff by that key, costs nothing.
        Assert.Equal({2.0, 1.0, 0.0, 0.0}, {Cost("10:00:00", "00:01:00", "02121234567"), Cost("10:00:00", "00:01:00", "03121234567"), _
                                           Cost("10:00:00", "00:01:00", "4441234"), Cost("10:00:00", "00:01:00", "02121234567", strTariffKey:="NULL")})
        ' A window from 1800 to 0759 (the grid takes times with or without the colon) runs across
        ' midnight, both ends in it; a call across the end
        ' of a window is priced whole by the window it starts in.
        Assert.Equal({0.5, 0.5, 6.0}, {Cost("23:30:00", "00:01:00", "02121234567"), Cost("07:59:59", "00:01:00", "02121234567"), Cost("17:59:30", "00:03:00", "02121234567")})
    End Sub

    <Fact>
    Public Sub CalculateCostChargesBegunPulsesOrCountedPulsesButNoInternalTransfer()
        StartTariffA()
        AddPrice(cTableA, "05", "00:00", "23:59", 30, 0.2)
        AddPrice(cTableA, "0900", "00:00", "23:59", 0, 1.5)

        ' By duration, 61 seconds begin a third 30-second pulse, no duration begins none, and a zero
        ' pulse is one charge for the call; by pulse counter, the counted pulses whatever the
        ' duration; an internal transfer costs nothing.
        Assert.Equal({0.6, 0.0, 1.5}, {Cost("10:00:00", "00:01:01", "05321234567"), Cost("10:00:00", "00:00:00", "05321234567"), Cost("10:00:00", "00:10:00", "09001234567")})
        Assert.Equal({1.4, 0.0}, {Cost("10:00:00", "00:01:01", "05321234567", 7, 1), Cost("10:00:00", "00:01:01", "05321234567", 7, 1, True)})
    End Sub

    <Fact>
    Public Sub CalculateCostUsesThePrefixTableInForceOnTheCallsDate()
        StartTariffA()
        AddTariff(cTariffA, "Tariff", "2024-03-01", cTableB)
        AddTariff(cTariffA, "Tariff", "2024-03-08", "single-day", 0)
        AddPrice(cTableA, "0", "00:00", "23:59", 60, 1)
        AddPrice(cTableB, "0", "00:00", "23:59", 60, 2)
        AddPrice("single-day", "0", "00:00", "23:59", 60, 3)

        Dim dblCosts As New List(Of Double)
        For Each strDate As String In New String() {"2023-12-31", "2024-02-29", "2024-03-01", "2024-03-08", "2024-03-09"}
            dblCosts.Add(CalculateCost(strDate, "10:00:00", "00:01:00", 0, "02121234567", cTariffA, False, 0))
        Next
        Assert.Equal(New Double() {0, 1, 2, 3, 2}, dblCosts)
    End Sub

    ''' <summary>Answers the save dialog: types the file name and presses Save.</summary>
    Private Sub SaveAs(ByVal frmDialog As Form, ByVal strFile As String)
        Dim stkControls As New Stack(Of Control)
        Dim btnSave As Button = Nothing
        stkControls.Push(frmDialog)
        Do While stkControls.Count > 0
            Dim ctl As Control = stkControls.Pop()
            If TypeOf ctl Is ComboBox AndAlso CType(ctl, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then ctl.Text = strFile
            If TypeOf ctl Is Button AndAlso ctl.Text.Replace("&", "") = "Save" Then btnSave = CType(ctl, Button)
            For Each ctlChild As Control In ctl.Controls
                stkControls.Push(ctlChild)
            Next
        Loop
        frmDialog.BeginInvoke(New MethodInvoker(AddressOf btnSave.PerformClick))
    End Sub

End Class
