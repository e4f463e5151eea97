''' <summary>
''' The definition and edit dialogs of extensions, account codes, users, departments and external
''' lines, the extension and account-code tiles, and CheckRefresh.
''' </summary>
Public Class DefinitionTests

    ''' <summary>
    ''' Answers the modal windows of a test: the dialog of type T is filled (its buttons clicked
    ''' there) and closed; every message box is answered with drAnswer. The filling runs from the
    ''' dialog's own message loop, so the message boxes its buttons show are answered too.
    ''' </summary>
    Private Function Fill(Of T As Form)(ByVal fillDialog As Action(Of T), Optional ByVal drAnswer As DialogResult = DialogResult.OK) As Action(Of Form)
        Return Sub(frm As Form)
                   If TypeOf frm Is T Then
                       frm.BeginInvoke(New MethodInvoker(Sub()
                                                             Try
                                                                 fillDialog(DirectCast(frm, T))
                                                             Finally
                                                                 frm.Close()
                                                             End Try
                                                         End Sub))
                   Else
                       TestApp.Answer(drAnswer)(frm)
                   End If
               End Sub
    End Function

    ''' <summary>A small picture file in the temp folder, as a user would pick it.</summary>
    Private Function PictureFile(ByVal strName As String) As String
        Dim strPath As String = IO.Path.Combine(IO.Path.GetTempPath(), strName)
        Using bmp As New Bitmap(4, 4)
            bmp.Save(strPath, Imaging.ImageFormat.Png)
        End Using
        IO.File.Delete(strPictureFolder & strName)
        Return strPath
    End Function

    Private Sub ShowModal(ByVal dlg As Form)
        dlg.ShowDialog()
        dlg.Dispose()
    End Sub

    <Fact>
    Public Sub DefineExtensionFromTheMenuShowsItsTile()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO usr_main (usr_name, usr_lastname) VALUES ('Ada', 'Lovelace')")
        Dim frm As frm_Main = TestApp.StartMainForm()

        Dim lstSeen = TestApp.WithDialogs(Sub() frm.mni_DahiliTanimlama.PerformClick(),
            Fill(Of frm_DahiliTanimlama)(Sub(dlg)
                                             dlg.txt_DahiliNo.Text = "301"
                                             dlg.cmb_TelefonTipi.SelectedIndex = 1
                                             dlg.cmb_Kullanici.SelectedIndex = 1
                                             dlg.btn_Kaydet.PerformClick()
                                         End Sub))

        Assert.Contains("Information: ""301"" Records are successfully entered", lstSeen)
        Dim dt As DataTable = TestDb.Rows("SELECT int_main.internal, int_main.int_typeid, usr_internal.usr_id FROM int_main JOIN usr_internal ON usr_internal.int_id = int_main.id")
        Assert.Equal("301", dt.Rows(0)("internal"))
        Assert.Equal(1, CInt(dt.Rows(0)("int_typeid")))
        Dim ctlTile As RensaNix.InternalCont = frm.pnl_Dahililer_Top.Controls(0)
        Assert.Equal("301", ctlTile.Internal)
        Assert.Equal("Ada Lovelace", ctlTile.User)
        Assert.Equal("301", frm.clb_Dahililer_Rapor1_Dahililer.Items(0).ToString())
        Assert.False(blnInsertInternal)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DefineAccountCode()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO usr_main (usr_name, usr_lastname) VALUES ('Ada', 'Lovelace')")
        Dim frm As frm_Main = TestApp.StartMainForm()

        TestApp.WithDialogs(Sub() frm.mni_AccountCodeTanimlama.PerformClick(),
            Fill(Of frm_AccountCodeTanimlama)(Sub(dlg)
                                                  dlg.txt_AccountCode.Text = "7001"
                                                  dlg.cmb_Kullanici.SelectedIndex = 1
                                                  dlg.btn_Kaydet.PerformClick()
                                              End Sub))

        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM acc_main JOIN usr_accountcode ON acc_id = acc_main.id WHERE accountcode = '7001'")))
        Assert.Equal("7001", CType(frm.pnl_KullaniciKodlari_Top.Controls(0), RensaNix.AccountCodeCont).AccountCode)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DefineUserWithPictureExtensionAndDepartment()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO int_main (internal) VALUES ('201')")
        TestDb.Execute("INSERT INTO dep_main (department) VALUES ('Sales')")
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim strPicture As String = PictureFile("grace.png")

        TestApp.WithDialogs(Sub() frm.mni_KullaniciTanimlama.PerformClick(),
            Fill(Of frm_KullaniciTanimlama)(Sub(dlg)
                                                dlg.txt_Isim.Text = "Grace"
                                                dlg.txt_Soyad.Text = "Hopper"
                                                dlg.txt_Email.Text = "grace@navy.mil"
                                                dlg.ofd_Resim.FileName = strPicture
                                                dlg.pic_KullaniciResmi.Image = Image.FromFile(strPicture)
                                                dlg.clb_Dahililer.SetItemChecked(0, True)
                                                dlg.cmb_Departman.SelectedIndex = 1
                                                dlg.btn_Kaydet.PerformClick()
                                            End Sub))

        Dim dt As DataTable = TestDb.Rows("SELECT usr_email, usr_picture, int_id, dep_id FROM usr_main JOIN usr_internal ON usr_internal.usr_id = usr_main.id JOIN usr_department ON usr_department.usr_id = usr_main.id")
        Assert.Equal("grace@navy.mil", dt.Rows(0)("usr_email"))
        Assert.Equal("grace.png", dt.Rows(0)("usr_picture"))
        Assert.True(IO.File.Exists(strPictureFolder & "grace.png"))
        Assert.Equal("Grace Hopper", CType(frm.pnl_Dahililer_Top.Controls(0), RensaNix.InternalCont).User)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DefineDepartmentWithPictureAndUser()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO usr_main (usr_name, usr_lastname) VALUES ('Ada', 'Lovelace')")
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim strPicture As String = PictureFile("sales.png")

        TestApp.WithDialogs(Sub() frm.mni_DepartmanTanimlama.PerformClick(),
            Fill(Of frm_DepartmanTanimlama)(Sub(dlg)
                                                dlg.txt_Departman.Text = "Sales"
                                                dlg.ofd_Resim.FileName = strPicture
                                                dlg.pic_DepartmanResmi.Image = Image.FromFile(strPicture)
                                                dlg.clb_Kullanicilar.SetItemChecked(0, True)
                                                dlg.btn_Kaydet.PerformClick()
                                            End Sub))

        Assert.Equal("sales.png", TestDb.Scalar("SELECT dep_picture FROM dep_main JOIN usr_department ON dep_id = dep_main.id WHERE department = 'Sales'"))
        Assert.True(IO.File.Exists(strPictureFolder & "sales.png"))
        Assert.Equal("Sales", frm.clb_Departmanlar_Rapor1_Departmanlar.Items(0).ToString())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub DefineExternalLineWithTariffAndBilling()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO blOperator (operator_key, name) VALUES ('0a1b2c3d-0000-0000-0000-000000000001', 'Telco')")
        TestDb.Execute("INSERT INTO blTariffDescription (tariff_key, operator_key, name) VALUES ('0a1b2c3d-0000-0000-0000-000000000002', '0a1b2c3d-0000-0000-0000-000000000001', 'Business')")
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim strTariff As String = ""

        TestApp.WithDialogs(Sub() frm.mni_HatTanimlama.PerformClick(),
            Fill(Of frm_HatTanimlama)(Sub(dlg)
                                          dlg.txt_Hat.Text = "T9"
                                          dlg.txt_Tanim.Text = "Main Line"
                                          dlg.txt_Numara.Text = "2125550000"
                                          dlg.cmb_Telekom.SelectedIndex = 1
                                          strTariff = dlg.cmb_Telekom.Text
                                          dlg.rad_KontoreGore.Checked = True
                                          dlg.cmb_Tip.SelectedIndex = 4
                                          dlg.cmb_MinimumSure.SelectedIndex = 30
                                          dlg.btn_Kaydet.PerformClick()
                                      End Sub))

        Assert.Equal("Telco - Business", strTariff)
        Dim drw As DataRow = TestDb.Rows("SELECT * FROM tnk_main").Rows(0)
        Assert.Equal("Main Line", drw("tnk_name"))
        Assert.Equal("2125550000", drw("tnk_phonenumber"))
        Assert.Equal("0a1b2c3d-0000-0000-0000-000000000002", drw("tariff_key"))
        Assert.Equal(1, CInt(drw("billing_type")))
        Assert.Equal(5, CInt(drw("tnk_typeid")))
        Assert.Equal(30, CInt(drw("tnk_minduration")))
        Assert.Equal("Main Line (T9)", frm.clb_Hatlar_Rapor1_Hatlar.Items(0).ToString())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ChecksRefuseWithTheirMessages()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO int_main (internal) VALUES ('201')")
        TestDb.Execute("INSERT INTO tnk_main (tnk_trunk) VALUES ('T1')")
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim lstSeen As New List(Of String)

        lstSeen.AddRange(TestApp.WithDialogs(Sub() ShowModal(New frm_DahiliTanimlama),
            Fill(Of frm_DahiliTanimlama)(Sub(dlg)
                                             dlg.btn_Kaydet.PerformClick()
                                             dlg.txt_DahiliNo.Text = "201"
                                             dlg.btn_Kaydet.PerformClick()
                                         End Sub)))
        lstSeen.AddRange(TestApp.WithDialogs(Sub() ShowModal(New frm_KullaniciTanimlama),
            Fill(Of frm_KullaniciTanimlama)(Sub(dlg)
                                                dlg.txt_Isim.Text = "Ada"
                                                dlg.txt_Email.Text = "ada-at-home"
                                                dlg.btn_Kaydet.PerformClick()
                                            End Sub)))
        lstSeen.AddRange(TestApp.WithDialogs(Sub() ShowModal(New frm_HatTanimlama),
            Fill(Of frm_HatTanimlama)(Sub(dlg)
                                          dlg.txt_Hat.Text = "T1"
                                          dlg.btn_Kaydet.PerformClick()
                                      End Sub)))

        Dim strLine As String = "-------------------" & vbNewLine
        Assert.Contains("Warning!: " & strLine & "Extension Number" & vbNewLine & strLine & "Fields above are missing or incorrect", lstSeen)
        Assert.Contains("Warning!: ""201"" Extension already exists", lstSeen)
        Assert.Contains("Warning!: " & strLine & "E-Mail" & vbNewLine & strLine & "Fields above are missing or incorrect", lstSeen)
        Assert.Contains("Warning!: " & strLine & "External line has been defined before" & vbNewLine & strLine & "Fields above are missing or incorrect", lstSeen)
        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM int_main")))
        Assert.Equal(0L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM usr_main")))
        Assert.Equal(1L, CLng(TestDb.Scalar("SELECT COUNT(*) FROM tnk_main")))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub ExtensionTileEditsAndDeletes()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO usr_main (usr_name, usr_lastname) VALUES ('Ada', 'Lovelace')")
        TestDb.Execute("INSERT INTO int_main (internal) VALUES ('201')")
        TestDb.Execute("INSERT INTO usr_internal (usr_id, int_id) VALUES (1, 1)")
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim strShown As String = ""

        ' Saved twice, as after a second edit: the new number is the extension's own.
        Dim lstSaved = TestApp.WithDialogs(Sub() TestApp.CallMember(frm.pnl_Dahililer_Top.Controls(0), "EditInternal_ButtonClick", Nothing, EventArgs.Empty),
            Fill(Of frm_DahiliDuzenleme)(Sub(dlg)
                                             strShown = dlg.txt_DahiliNo.Text
                                             dlg.txt_DahiliNo.Text = "202"
                                             dlg.cmb_TelefonTipi.SelectedIndex = 2
                                             dlg.btn_Kaydet.PerformClick()
                                             dlg.btn_Kaydet.PerformClick()
                                         End Sub))
        Assert.Equal("201", strShown)
        Assert.Equal(2, lstSaved.FindAll(Function(s) s = "Information: Changes are successfully saved").Count)
        Assert.Equal("202", TestDb.Scalar("SELECT internal FROM int_main WHERE int_typeid = 2"))
        Assert.Equal("202", CType(frm.pnl_Dahililer_Top.Controls(0), RensaNix.InternalCont).Internal)

        Dim lstSeen = TestApp.WithDialogs(Sub() TestApp.CallMember(frm.pnl_Dahililer_Top.Controls(0), "pic_Sil_Click", Nothing, EventArgs.Empty), TestApp.Answer(DialogResult.Yes))
        Assert.Equal("Warning!: ""202"" Are you sure to delete selected records?", Assert.Single(lstSeen))
        Assert.Equal(0L, CLng(TestDb.Scalar("SELECT (SELECT COUNT(*) FROM int_main) + (SELECT COUNT(*) FROM usr_internal)")))
        Assert.Equal(0, frm.pnl_Dahililer_Top.Controls.Count)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub AccountCodeTileEditsAndDeletes()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO usr_main (usr_name, usr_lastname) VALUES ('Ada', 'Lovelace')")
        TestDb.Execute("INSERT INTO acc_main (accountcode) VALUES ('7001')")
        TestDb.AddCall(Today, "00:01:00", "201", "T1", "02161234567", 1, 0, "7001")
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' The tile's bar keeps its width when the tile loads, and its percent reads as it was set.
        Dim ctlTile As RensaNix.AccountCodeCont = frm.pnl_KullaniciKodlari_Top.Controls(0)
        TestApp.CallMember(ctlTile, "OnLoad", EventArgs.Empty)
        Assert.Equal("100|" & Format(100, "0.00"), ctlTile.Bar & "|" & ctlTile.Percent)

        Dim lstSaved = TestApp.WithDialogs(Sub() TestApp.CallMember(frm.pnl_KullaniciKodlari_Top.Controls(0), "EditAccountCode_ButtonClick", Nothing, EventArgs.Empty),
            Fill(Of frm_AccountCodeDuzenleme)(Sub(dlg)
                                                  dlg.txt_AccountCode.Text = "7002"
                                                  dlg.cmb_Kullanici.SelectedIndex = 1
                                                  dlg.btn_Kaydet.PerformClick()
                                                  dlg.btn_Kaydet.PerformClick()
                                              End Sub))
        Assert.Equal(2, lstSaved.FindAll(Function(s) s = "Information: Changes are successfully saved").Count)
        Assert.Equal("7002", TestDb.Scalar("SELECT accountcode FROM acc_main JOIN usr_accountcode ON acc_id = acc_main.id"))
        Assert.Equal("Ada Lovelace", CType(frm.pnl_KullaniciKodlari_Top.Controls(0), RensaNix.AccountCodeCont).User)

        TestApp.WithDialogs(Sub() TestApp.CallMember(frm.pnl_KullaniciKodlari_Top.Controls(0), "pic_Sil_Click", Nothing, EventArgs.Empty), TestApp.Answer(DialogResult.Yes))
        Assert.Equal(0L, CLng(TestDb.Scalar("SELECT (SELECT COUNT(*) FROM acc_main) + (SELECT COUNT(*) FROM usr_accountcode)")))
        Assert.Equal(0, frm.pnl_KullaniciKodlari_Top.Controls.Count)
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' The three edit dialogs that nothing opens, each given its id in Tag; the user's and the
    ''' department's pictures show again and stay stored by file name.
    ''' </summary>
    <Fact>
    Public Sub EditDialogsWorkWithTheirIdInTag()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO usr_main (usr_name, usr_lastname, usr_picture) VALUES ('Ada', 'Lovelace', 'ada.png')")
        TestDb.Execute("INSERT INTO dep_main (department, dep_picture) VALUES ('Sales', 'sales2.png')")
        TestDb.Execute("INSERT INTO tnk_main (tnk_trunk, tnk_name) VALUES ('T1', 'Old')")
        Dim frm As frm_Main = TestApp.StartMainForm()
        IO.File.Copy(PictureFile("ada.png"), strPictureFolder & "ada.png")
        IO.File.Copy(PictureFile("sales2.png"), strPictureFolder & "sales2.png")
        Dim szUser As Size, szDepartment As Size

        TestApp.WithDialogs(Sub() ShowModal(New frm_KullaniciDuzenleme With {.Tag = 1}),
            Fill(Of frm_KullaniciDuzenleme)(Sub(dlg)
                                                szUser = dlg.pic_KullaniciResmi.Image.Size
                                                dlg.txt_Email.Text = "ada@engine.org"
                                                dlg.cmb_Departman.SelectedIndex = 1
                                                dlg.btn_Kaydet.PerformClick()
                                            End Sub))
        Dim lstSaved = TestApp.WithDialogs(Sub() ShowModal(New frm_DepartmanDuzenleme With {.Tag = 1}),
            Fill(Of frm_DepartmanDuzenleme)(Sub(dlg)
                                                szDepartment = dlg.pic_DepartmanResmi.Image.Size
                                                dlg.txt_Departman.Text = "Marketing"
                                                dlg.btn_Kaydet.PerformClick()
                                                dlg.btn_Kaydet.PerformClick()
                                            End Sub))
        TestApp.WithDialogs(Sub() ShowModal(New frm_HatDuzenleme With {.Tag = 1}),
            Fill(Of frm_HatDuzenleme)(Sub(dlg)
                                          dlg.txt_Tanim.Text = "New"
                                          dlg.rad_KontoreGore.Checked = True
                                          dlg.btn_Kaydet.PerformClick()
                                      End Sub))

        Assert.Equal(New Size(4, 4), szUser)
        Assert.Equal(New Size(4, 4), szDepartment)
        Assert.Equal(2, lstSaved.FindAll(Function(s) s = "Information: Changes are successfully saved").Count)
        Assert.Equal("ada@engine.org|ada.png|1", TestDb.Scalar("SELECT usr_email || '|' || usr_picture || '|' || dep_id FROM usr_main JOIN usr_department ON usr_id = usr_main.id"))
        Assert.Equal("Marketing|sales2.png", TestDb.Scalar("SELECT department || '|' || dep_picture FROM dep_main"))
        Assert.Equal("New|1", TestDb.Scalar("SELECT tnk_name || '|' || billing_type FROM tnk_main"))
        Assert.True(blnUpdateUser And blnUpdateDepartment And blnUpdateTrunk)
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' One tile an extension, by number: its type's icon, its user or "-None-", and its share of
    ''' all calls, green when it has calls; the bar keeps its width when the tile loads.
    ''' </summary>
    <Fact>
    Public Sub InitDahililerBuildsOneTileAnExtension()
        TestDb.Reset()
        TestDb.Execute("INSERT INTO usr_main (usr_name, usr_lastname) VALUES ('Ada', 'Lovelace')")
        TestDb.Execute("INSERT INTO int_main (internal, int_typeid) VALUES ('203', 2), ('201', 0), ('202', 1)")
        TestDb.Execute("INSERT INTO usr_internal (usr_id, int_id) VALUES (1, 2)")
        For Each strInternal As String In New String() {"201", "201", "201", "203"}
            TestDb.AddCall(Today, "00:01:00", strInternal, "T1", "02161234567", 1)
        Next
        Dim frm As frm_Main = TestApp.StartMainForm()

        Dim ctlTiles(2) As RensaNix.InternalCont
        frm.pnl_Dahililer_Top.Controls.CopyTo(ctlTiles, 0)
        Assert.Equal(3, frm.pnl_Dahililer_Top.Controls.Count)
        Assert.Equal({"201|Ada Lovelace|3|75|2", "202|-None-|0|0|3", "203|-None-|1|25|1"}, Array.ConvertAll(ctlTiles, Function(c) c.Internal & "|" & c.User & "|" & c.Counter & "|" & c.Bar & "|" & CStr(c.Tag)))
        Assert.Equal(Format(75, "0.00"), ctlTiles(0).Percent)
        Assert.Same(imgDahiliAnalog, ctlTiles(0).PhoneIcon)
        Assert.Same(imgDahiliTelsiz, ctlTiles(2).PhoneIcon)
        Assert.Same(imgDahiliYesil, ctlTiles(0).StatusIcon)
        Assert.Same(imgDahiliKırmızı, ctlTiles(1).StatusIcon)
        TestApp.CallMember(ctlTiles(0), "OnLoad", EventArgs.Empty)
        Assert.Equal(75, ctlTiles(0).Bar)
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' CheckRefresh reloads the data sets and redraws only what its flags name, then clears them.
    ''' </summary>
    <Fact>
    Public Sub CheckRefreshRedrawsWhatTheFlagsName()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        TestDb.Execute("INSERT INTO int_main (internal) VALUES ('201')")
        TestDb.Execute("INSERT INTO acc_main (accountcode) VALUES ('7001')")

        TestApp.CallMember(frm, "CheckRefresh")
        Assert.Equal(0, frm.clb_Dahililer_Rapor1_Dahililer.Items.Count)

        blnInsertAccountCode = True
        TestApp.CallMember(frm, "CheckRefresh")
        Assert.Equal(0, frm.pnl_Dahililer_Top.Controls.Count)
        Assert.Equal(1, frm.pnl_KullaniciKodlari_Top.Controls.Count)
        Assert.Equal(1, frm.clb_Dahililer_Rapor1_Dahililer.Items.Count)
        Assert.False(blnInsertAccountCode)

        blnUpdateUser = True
        TestApp.CallMember(frm, "CheckRefresh")
        Assert.Equal(1, frm.pnl_Dahililer_Top.Controls.Count)
        Assert.False(blnUpdateUser)
        frm.Dispose()
    End Sub

End Class
