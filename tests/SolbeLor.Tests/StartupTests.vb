Public Class StartupTests

    <Fact>
    Public Sub MainWindowStartsOnTestData()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO usr_main (usr_name, usr_lastname) VALUES ('Ada', 'Lovelace')")
        TestDb.Execute("INSERT INTO int_main (internal) VALUES ('201')")
        TestDb.AddCall(Today, "00:01:40", "201", "T1", "02161234567", 2.5)
        Dim frm As frm_Main = TestApp.StartMainForm()
        Assert.Equal(1, frm.clb_Kullanicilar_Rapor1_Kullanicilar.Items.Count)
        Assert.Equal("Ada Lovelace", frm.clb_Kullanicilar_Rapor1_Kullanicilar.Items(0).ToString())
        frm.Dispose()
    End Sub

End Class
