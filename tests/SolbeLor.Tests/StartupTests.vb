''' <summary>
''' Checks the start of the main form against a fresh test database: the licence check, the lists,
''' chart, operator tree and letter index filled from seeded rows, the open connection, the window
''' bounds and the reading of config.ini. The form tests call TestDb.Reset and then
''' TestApp.StartMainForm. The configuration test instead calls InitGlobals and ReadConfigFile
''' itself, on a file it writes first.
''' </summary>
Public Class StartupTests

    <Fact>
    Public Sub LicenceCheckGrantsNoMode()
        Dim lmMode As EasyLicense1.LicenseModeEnum = CheckProductLicense()
        ' In the test environment the check must return none of the four modes that let the
        ' program be used, and the global licLicenseMode must hold the same value.
        Assert.DoesNotContain(lmMode, New EasyLicense1.LicenseModeEnum() {EasyLicense1.LicenseModeEnum.LicenseModeTimeTrial, EasyLicense1.LicenseModeEnum.LicenseModeUse, _
            EasyLicense1.LicenseModeEnum.LicenseModePerOrganization, EasyLicense1.LicenseModeEnum.LicenseModeDemo})
        Assert.Equal(lmMode, licLicenseMode)
    End Sub

    <Fact>
    Public Sub MainWindowStartsOnTestData()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO usr_main (usr_name, usr_lastname) VALUES ('Ada', 'Lovelace')")
        TestDb.Execute("INSERT INTO tnk_main (tnk_trunk, tnk_name) VALUES ('T1', 'Line one')")
        TestDb.Execute("INSERT INTO blOperator (operator_key, name) VALUES ('0f8fad5b-d9cb-469f-a165-70867728950e', 'Telco')")
        ' The call is worth 2, which the assertion on the line chart expects back as the Y of its
        ' point.
        TestDb.AddCall(Today, "00:01:40", "201", "T1", "02161234567", 2)
        Dim frm As frm_Main = TestApp.StartMainForm()
        Assert.Equal("Ada Lovelace", frm.clb_Kullanicilar_Rapor1_Kullanicilar.Items(0).ToString())
        Assert.Equal("Line one (T1)", frm.clb_Hatlar_Rapor3_Hatlar.Items(0).ToString())
        Assert.Equal(2, CType(CType(frm.mct_Hatlar_Hat.Chart(1), MultiChart.MultiChart.clsChart).Points(1), MultiChart.MultiChart.clsPoint2d).Y)
        Assert.Equal("Telco", frm.tvOperator.Nodes(0).Text)
        Assert.Equal(32, frm.pnl_Rehber_LetterIndex.Controls.Count)
        Assert.Equal(ConnectionState.Open, oc3.State)
        Assert.True(blnApplicationStarted)
        Assert.Equal(Screen.FromControl(frm).WorkingArea, frm.Bounds)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ConfigurationFileIsRead()
        Dim frm As New frm_Main
        frm.InitGlobals()
        Dim strFolder As String = IO.Path.Combine(TestDb.Folder, "config") & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(strFolder)
        ' The file has a leading ";" comment line and spaces around one "=". The expected values
        ' show that both are handled: the comment is skipped and "DSN2 = billing2" still yields
        ' billing2.
        IO.File.WriteAllText(strFolder & "config.ini", "; other DSNs" & vbLf & "DatabaseType=SQLServer" & vbLf & "DSN1=main2" & vbLf & "DSN2 = billing2" & vbLf & _
            "DSN3=report2" & vbLf & "UserName=sa" & vbLf & "Password=secret" & vbLf & "BannerLink=http://localhost/ad")
        ' ReadConfigFile takes its folder from this global, so it is pointed at the file just
        ' written.
        strConfigFolder = strFolder
        frm.ReadConfigFile()
        Assert.Equal(New String() {"main2", "billing2", "report2", "sa", "secret", "http://localhost/ad"}, New String() {cfgDSN1, cfgDSN2, cfgDSN3, cfgUserName, cfgPassword, strBannerLink})
        Assert.Equal(DatabaseType.SQLServer, cfgDatabaseType)
        ' Choosing SQLServer also selects the SQL fragment that converts call time to seconds,
        ' which here begins with SUBSTRING.
        Assert.StartsWith("SUBSTRING(callduration, 1, 2)", strSQLTimeToSecPart)
        frm.Dispose()
    End Sub

End Class
