Imports RensaNix

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Start-up "

    ''' <summary>
    ''' Sets the globals and reads the configuration, then shows the splash screen, which reads the
    ''' language file, checks the licence (it ends the program when there is none) and asks the
    ''' password. The splash screen stays up while the main window loads its data.
    ''' </summary>
    Private Sub frm_Main_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim frmSplash As frm_SplashScreen

        ' InitGlobals must come before ReadConfigFile, because ReadConfigFile builds the path of
        ' config.ini from strConfigFolder, which InitGlobals sets.
        InitGlobals()
        ReadConfigFile()

        ' The splash screen is shown modelessly with Show rather than ShowDialog, so this handler
        ' goes on to the polling loop below while the splash screen stays open.
        frmSplash = New frm_SplashScreen
        frmSplash.Show()
        ' Polls the splash screen's flag every 20 ms. Application.DoEvents keeps window messages
        ' flowing, so the splash screen can take input although Load has not returned. The loop
        ' ends only when blnPasswordCorrect becomes True.
        Do Until frmSplash.blnPasswordCorrect
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop

        ' The main window is built while the splash screen is still visible, and the splash screen
        ' is closed only after InitMainForm returns.
        InitMainForm()
        frmSplash.Close()
        ' The timer is started last, so its ticks begin only after InitMainForm has finished.
        tmr_GuncellemeKontrol.Start()
    End Sub

    ''' <summary>
    ''' Folders (each ends with a separator), the language table, the month and weekday names, the
    ''' chart dates (today) and the chart types.
    ''' </summary>
    Friend Sub InitGlobals()
        Dim strSeparator As String = IO.Path.DirectorySeparatorChar

        ' Folders are based on the folder holding the assembly, not on the current directory. For
        ' an assembly in folder D, this gives D plus a separator, and the config folder becomes D,
        ' "config" and another separator, so a file name can be appended directly.
        strApplicationFolder = IO.Path.GetDirectoryName(GetType(frm_Main).Assembly.Location) & strSeparator
        strConfigFolder = strApplicationFolder & "config" & strSeparator
        strLanguageFolder = strApplicationFolder & "language" & strSeparator
        strPictureFolder = strApplicationFolder & "pictures" & strSeparator
        strHelpFolder = strApplicationFolder & "help" & strSeparator
        strTempFolder = strApplicationFolder & "temp" & strSeparator
        strUpdatesFolder = strApplicationFolder & "updates" & strSeparator
        ' Only the pictures and temp folders are created. CreateDirectory does nothing when a
        ' folder already exists. The other folders are not created, and ReadConfigFile fails with
        ' an exception when config.ini is absent.
        IO.Directory.CreateDirectory(strPictureFolder)
        IO.Directory.CreateDirectory(strTempFolder)

        myDictionary = New Hashtable
        ' ReDim with upper bounds 11 and 6 gives 12 month slots (0 to 11) and 7 weekday slots (0
        ' to 6).
        ReDim strMonths(11)
        ReDim strWeekdays(6)

        ' Today carries the date with a midnight time, so every chart starts on the current day.
        dtGenel_Genel = Today
        dtGenel_Departman = Today
        dtGenel_Kullanici = Today
        dtDepartmanlar_Departman = Today
        dtKullanicilar_Kullanici = Today
        dtHatlar_Hat = Today

        ' Every chart starts on the Cost graph type.
        gfxGenel_Genel = GraphType.Cost
        gfxGenel_Departman = GraphType.Cost
        gfxGenel_Kullanici = GraphType.Cost
        gfxDepartmanlar_Departman = GraphType.Cost
        gfxKullanicilar_Kullanici = GraphType.Cost
        gfxHatlar_Hat = GraphType.Cost
    End Sub

    ''' <summary>
    ''' Reads config.ini in strConfigFolder: one "Name=Value" a line, ";" starts a comment. The SQL
    ''' fragments follow the database type.
    ''' </summary>
    Friend Sub ReadConfigFile()
        Dim strLine As String
        Dim strValue As String

        ' ReadAllLines reads the whole file at once and throws if the file is missing.
        For Each strLine In IO.File.ReadAllLines(strConfigFolder & "config.ini")
            ' IndexOf > 0 skips lines with no "=" and lines whose "=" is the first character, so
            ' there is no empty name. Leading spaces are ignored before the ";" test, so an
            ' indented comment line is skipped even when it holds "=".
            If strLine.IndexOf("=") > 0 And Not strLine.TrimStart.StartsWith(";") Then
                ' The value is everything after the first "=", trimmed, so it may itself contain
                ' "=". For example, "Password = a=b " gives the name "Password" and the value
                ' "a=b".
                strValue = strLine.Substring(strLine.IndexOf("=") + 1).Trim
                ' Names not listed here are ignored. When a name appears twice, the later line
                ' wins. A name missing from the file leaves its variable as it was.
                Select Case strLine.Substring(0, strLine.IndexOf("=")).Trim
                    Case "DatabaseType"
                        ' Parsing ignores case, so "sqlserver" is accepted. A value that is no
                        ' DatabaseType member makes Enum.Parse throw an ArgumentException.
                        cfgDatabaseType = [Enum].Parse(GetType(DatabaseType), strValue, True)
                    Case "DSN1"
                        cfgDSN1 = strValue
                    Case "DSN2"
                        cfgDSN2 = strValue
                    Case "DSN3"
                        cfgDSN3 = strValue
                    Case "UserName"
                        cfgUserName = strValue
                    Case "Password"
                        cfgPassword = strValue
                    Case "BannerLink"
                        strBannerLink = strValue
                End Select
            End If
        Next

        ' SQLServer gets DATEADD and SUBSTRING. Every other database type gets "+" and SUBSTR.
        Select Case cfgDatabaseType
            Case DatabaseType.SQLServer
                strSQLAdditionOperator = "DATEADD"
                strSQLSubString = "SUBSTRING"
            Case Else
                strSQLAdditionOperator = "+"
                strSQLSubString = "SUBSTR"
        End Select
        ' Builds an SQL expression that turns a callduration text in HH:MM:SS form into seconds,
        ' reading characters 1–2, 4–5 and 7–8. For example, "01:02:03" gives 1*3600 + 2*60 + 3 =
        ' 3723.
        strSQLTimeToSecPart = strSQLSubString & "(callduration, 1, 2) * 3600 + " & strSQLSubString & "(callduration, 4, 2) * 60 + " & strSQLSubString & "(callduration, 7, 2)"
    End Sub

    ''' <summary>
    ''' Everything after the password: connections, data sets, pictures, menus, event wiring,
    ''' captions, charts, tiles, lists and the operator tree.
    ''' </summary>
    Friend Sub InitMainForm()
        ' Reads the pictures below from the form's resources by key.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_Main))
        ' The same user name and password are added to every DSN. For a DSN1 of X, the first
        ' connection string is "DSN=X;UID=" plus the user name, then ";PWD=" plus the password.
        Dim strConnection As String = ";UID=" & cfgUserName & ";PWD=" & cfgPassword
        Dim lblMenu As Label
        Dim radLetter As RadioButton
        Dim i As Integer

        'Connections: oc1, oc4 and oc6 on the main database, oc2 on billing, oc3 on reports
        ConnectDB("DSN=" & cfgDSN1 & strConnection, oc1)
        ConnectDB("DSN=" & cfgDSN2 & strConnection, oc2)
        ConnectDB("DSN=" & cfgDSN3 & strConnection, oc3)
        ConnectDB("DSN=" & cfgDSN1 & strConnection, oc4)
        ConnectDB("DSN=" & cfgDSN1 & strConnection, oc6)
        ' InitDataSets runs only after all five connections have been opened.
        InitDataSets()

        'Pictures
        imgTopLeft = CType(resources.GetObject("imgTopLeft"), Image)
        ' Each key must match the resource name exactly, spelling included. A missing key returns
        ' Nothing, which CType passes on as Nothing.
        imgTopRigth = CType(resources.GetObject("imgTopRigth"), Image)
        imgBottomLeft = CType(resources.GetObject("imgBottomLeft"), Image)
        imgBottomRigth = CType(resources.GetObject("imgBottomRigth"), Image)
        imgTop = CType(resources.GetObject("imgTop"), Image)
        imgBottom = CType(resources.GetObject("imgBottom"), Image)
        imgLeft = CType(resources.GetObject("imgLeft"), Image)
        imgRigth = CType(resources.GetObject("imgRigth"), Image)
        imgCloseNormal = CType(resources.GetObject("imgCloseNormal"), Image)
        imgExSizeNormal = CType(resources.GetObject("imgExSizeNormal"), Image)
        imgMaximizeNormal = CType(resources.GetObject("imgMaximizeNormal"), Image)
        imgMinimizeNormal = CType(resources.GetObject("imgMinimizeNormal"), Image)
        imgCloseHighlight = CType(resources.GetObject("imgCloseHighlight"), Image)
        imgExSizeHighlight = CType(resources.GetObject("imgExSizeHighlight"), Image)
        imgMaximizeHighlight = CType(resources.GetObject("imgMaximizeHighlight"), Image)
        imgMinimizeHighlight = CType(resources.GetObject("imgMinimizeHighlight"), Image)
        imgTab01Normal = CType(resources.GetObject("imgTab01Normal"), Image)
        imgTab02Normal = CType(resources.GetObject("imgTab02Normal"), Image)
        imgTab03Normal = CType(resources.GetObject("imgTab03Normal"), Image)
        imgTab04Normal = CType(resources.GetObject("imgTab04Normal"), Image)
        imgTab05Normal = CType(resources.GetObject("imgTab05Normal"), Image)
        imgTab06Normal = CType(resources.GetObject("imgTab06Normal"), Image)
        imgTab07Normal = CType(resources.GetObject("imgTab07Normal"), Image)
        imgTab08Normal = CType(resources.GetObject("imgTab08Normal"), Image)
        imgTab09Normal = CType(resources.GetObject("imgTab09Normal"), Image)
        imgTab01Highlight = CType(resources.GetObject("imgTab01Highlight"), Image)
        imgTab02Highlight = CType(resources.GetObject("imgTab02Highlight"), Image)
        imgTab03Highlight = CType(resources.GetObject("imgTab03Highlight"), Image)
        imgTab04Highlight = CType(resources.GetObject("imgTab04Highlight"), Image)
        imgTab05Highlight = CType(resources.GetObject("imgTab05Highlight"), Image)
        imgTab06Highlight = CType(resources.GetObject("imgTab06Highlight"), Image)
        imgTab07Highlight = CType(resources.GetObject("imgTab07Highlight"), Image)
        imgTab08Highlight = CType(resources.GetObject("imgTab08Highlight"), Image)
        imgTab09Highlight = CType(resources.GetObject("imgTab09Highlight"), Image)
        imgTabTile = CType(resources.GetObject("imgTabTile"), Image)
        imgTabEnd = CType(resources.GetObject("imgTabEnd"), Image)
        imgOkAlt1 = CType(resources.GetObject("imgOkAlt1"), Image)
        imgOkAlt2 = CType(resources.GetObject("imgOkAlt2"), Image)
        imgOkUst1 = CType(resources.GetObject("imgOkUst1"), Image)
        imgOkUst2 = CType(resources.GetObject("imgOkUst2"), Image)
        imgOkYukari1 = CType(resources.GetObject("imgOkYukari1"), Image)
        imgOkYukari2 = CType(resources.GetObject("imgOkYukari2"), Image)
        imgOkAsagi1 = CType(resources.GetObject("imgOkAsagi1"), Image)
        imgOkAsagi2 = CType(resources.GetObject("imgOkAsagi2"), Image)
        imgBanner = CType(resources.GetObject("imgBanner"), Image)
        imgBannerLogo = CType(resources.GetObject("imgBannerLogo"), Image)
        imgBannerLogoDemo = CType(resources.GetObject("imgBannerLogoDemo"), Image)
        imgKullaniciNopic = CType(resources.GetObject("imgKullaniciNopic"), Image)
        imgDepartmanNopic = CType(resources.GetObject("imgDepartmanNopic"), Image)
        imgDahiliAnalog = CType(resources.GetObject("imgDahiliAnalog"), Image)
        imgDahiliDijital = CType(resources.GetObject("imgDahiliDijital"), Image)
        imgDahiliTelsiz = CType(resources.GetObject("imgDahiliTelsiz"), Image)
        ' The variable's name has Turkish letters, but the resource key it reads is spelled
        ' "imgDahiliKirmizi".
        imgDahiliKırmızı = CType(resources.GetObject("imgDahiliKirmizi"), Image)
        imgDahiliYesil = CType(resources.GetObject("imgDahiliYesil"), Image)
        ' IIf evaluates both pictures and picks the full logo when licFull is True, or the demo
        ' logo otherwise.
        pic_BannerLogo.Image = IIf(licFull, imgBannerLogo, imgBannerLogoDemo)

        'Menus
        intSlideFrames = 10
        intScrollStep = 4
        intScrollStep2 = 4
        clrMenuHoverColor = Color.FromArgb(195, 201, 222)
        clrTabHoverColor = Color.FromArgb(195, 201, 222)
        clrTabNormalColor = Color.FromArgb(225, 228, 238)
        clrRadioHoverColor = Color.FromArgb(98, 107, 138)
        clrRadioNormalColor = Color.FromArgb(138, 147, 178)
        blnTabView = True

        colLeftMenu = New Collection
        ' The nine left-menu labels are stored in colLeftMenu in this order and all share one
        ' Click handler.
        For Each lblMenu In New Label() {lbl_LM_Genel, lbl_LM_Departmanlar, lbl_LM_Kullanicilar, lbl_LM_Dahililer, lbl_LM_Hatlar, lbl_LM_Rehber, lbl_LM_Telekomlar, lbl_LM_OperatorSecici, lbl_LM_KullaniciKodlari}
            colLeftMenu.Add(lblMenu)
            AddHandler lblMenu.Click, AddressOf lbl_LeftMenu_Click
        Next

        ' Each call returns a Collection of clsSlideMenu in panel order. The panel array and the
        ' label array must have the same length and order, because index i pairs a panel with its
        ' title label. The slide menus here have 11, 6 and 4 entries.
        colSlideMenu_Genel = BuildSlideMenu(New Panel() {pnl_Genel_SM01, pnl_Genel_SM02, pnl_Genel_SM03, pnl_Genel_SM04, pnl_Genel_SM05, pnl_Genel_SM06, pnl_Genel_SM07, pnl_Genel_SM08, pnl_Genel_SM09, pnl_Genel_SM10, pnl_Genel_SM11}, _
            New Label() {lbl_Genel_SM01, lbl_Genel_SM02, lbl_Genel_SM03, lbl_Genel_SM04, lbl_Genel_SM05, lbl_Genel_SM06, lbl_Genel_SM07, lbl_Genel_SM08, lbl_Genel_SM09, lbl_Genel_SM10, lbl_Genel_SM11}, _
            ctm_Genel_Rapor, AddressOf lbl_Genel_SM_Click)
        colSlideMenu_Departmanlar = BuildSlideMenu(New Panel() {pnl_Departmanlar_SM01, pnl_Departmanlar_SM02, pnl_Departmanlar_SM03, pnl_Departmanlar_SM04, pnl_Departmanlar_SM05, pnl_Departmanlar_SM06}, _
            New Label() {lbl_Departmanlar_SM01, lbl_Departmanlar_SM02, lbl_Departmanlar_SM03, lbl_Departmanlar_SM04, lbl_Departmanlar_SM05, lbl_Departmanlar_SM06}, _
            ctm_Departmanlar_Rapor, AddressOf lbl_Departmanlar_SM_Click)
        colSlideMenu_Kullanicilar = BuildSlideMenu(New Panel() {pnl_Kullanicilar_SM01, pnl_Kullanicilar_SM02, pnl_Kullanicilar_SM03, pnl_Kullanicilar_SM04}, _
            New Label() {lbl_Kullanicilar_SM01, lbl_Kullanicilar_SM02, lbl_Kullanicilar_SM03, lbl_Kullanicilar_SM04}, _
            ctm_Kullanicilar_Rapor, AddressOf lbl_Kullanicilar_SM_Click)
        colSlideMenu_Dahililer = BuildSlideMenu(New Panel() {pnl_Dahililer_SM01, pnl_Dahililer_SM02, pnl_Dahililer_SM03, pnl_Dahililer_SM04}, _
            New Label() {lbl_Dahililer_SM01, lbl_Dahililer_SM02, lbl_Dahililer_SM03, lbl_Dahililer_SM04}, _
            ctm_Dahililer_Rapor, AddressOf lbl_Dahililer_SM_Click)
        colSlideMenu_KullaniciKodlari = BuildSlideMenu(New Panel() {pnl_KullaniciKodlari_SM01, pnl_KullaniciKodlari_SM02, pnl_KullaniciKodlari_SM03, pnl_KullaniciKodlari_SM04}, _
            New Label() {lbl_KullaniciKodlari_SM01, lbl_KullaniciKodlari_SM02, lbl_KullaniciKodlari_SM03, lbl_KullaniciKodlari_SM04}, _
            ctm_KullaniciKodlari_Rapor, AddressOf lbl_KullaniciKodlari_SM_Click)
        colSlideMenu_Hatlar = BuildSlideMenu(New Panel() {pnl_Hatlar_SM01, pnl_Hatlar_SM02, pnl_Hatlar_SM03, pnl_Hatlar_SM04}, _
            New Label() {lbl_Hatlar_SM01, lbl_Hatlar_SM02, lbl_Hatlar_SM03, lbl_Hatlar_SM04}, _
            ctm_Hatlar_Rapor, AddressOf lbl_Hatlar_SM_Click)

        'Phonebook: letters, the three pages on one spot with the list shown, the new-entry grid, the list
        For i = 0 To cLetterIndex.Length - 1
            radLetter = New RadioButton
            With radLetter
                .Appearance = Appearance.Button
                .BackColor = clrRadioNormalColor
                .ForeColor = Color.White
                .FlatStyle = FlatStyle.Flat
                .TextAlign = ContentAlignment.MiddleCenter
                .Text = cLetterIndex.Substring(i, 1)
                ' Integer division sets the width, so leftover pixels stay empty at the right. For
                ' example, a panel 300 wide with 29 letters gives buttons 10 wide, placed at 0,
                ' 10, 20 and so on, with 10 pixels to spare.
                .Size = New Size(pnl_Rehber_LetterIndex.Width \ cLetterIndex.Length, pnl_Rehber_LetterIndex.Height)
                .Location = New Point(i * .Width, 0)
            End With
            AddHandler radLetter.CheckedChanged, AddressOf rad_Rehber_LetterAZ_CheckedChanged
            pnl_Rehber_LetterIndex.Controls.Add(radLetter)
        Next
        ' The CheckedChanged handler is already attached, so checking the first button here runs
        ' it once and starts the phonebook on the first letter.
        CType(pnl_Rehber_LetterIndex.Controls(0), RadioButton).Checked = True
        ' The new-entry and search pages are moved onto the list page's spot. Calling the list
        ' tab's Click handler, with the tab label as sender, then shows the list page.
        pnl_Rehber_YeniKayit.Location = pnl_Rehber_Listele.Location
        pnl_Rehber_Arama.Location = pnl_Rehber_Listele.Location
        lbl_Rehber_Tab_Listele_Click(lbl_Rehber_Tab_Listele, EventArgs.Empty)
        ' The grid is bound to the first table of dtsRehber, so InitDataSets must have run before
        ' this line.
        dtg_Rehber_YeniKayit.DataSource = dtsRehber.Tables(0)
        UpdateRehberList()

        'Window
        AddHandler Me.Paint, AddressOf frm_Main_Paint
        AddHandler Me.Resize, AddressOf frm_Main_Resize
        AddHandler Me.Closing, AddressOf frm_MainForm_Closing
        AddHandler Me.Closed, AddressOf frm_MainForm_Closed

        ' SetLanguage runs before the charts, lists and tree below are built, and after
        ' BuildSlideMenu has already copied the label texts into the context menus.
        SetLanguage()

        'Charts, tiles, lists and the operator tree
        InitGenel_01(mct_Genel_FirmaGenel, lbl_Genel_GenelInfoHead, lbl_Genel_GenelInfo, lbl_Genel_FirmaGenel)
        InitGenel_02(mct_Genel_Departman, lbl_Genel_DepartmanInfoHead, lbl_Genel_DepartmanInfo, lbl_Genel_Departman)
        InitGenel_03(mct_Genel_Kullanici, lbl_Genel_KullaniciInfoHead, lbl_Genel_KullaniciInfo, lbl_Genel_Kullanici)
        InitDepartmanlar_01(mct_Departmanlar_Departman, lbl_Departmanlar_DepartmanInfoHead, lbl_Departmanlar_DepartmanInfo, lbl_Departmanlar_Departman)
        InitKullanicilar_01(mct_Kullanicilar_Kullanici, lbl_Kullanicilar_KullaniciInfoHead, lbl_Kullanicilar_KullaniciInfo, lbl_Kullanicilar_Kullanici)
        InitHatlar_01(mct_Hatlar_Hat, lbl_Hatlar_HatInfoHead, lbl_Hatlar_HatInfo, lbl_Hatlar_Hat)
        InitDahililer()
        InitKullaniciKodlari()
        ' FillReportLists reads the tables filled by InitDataSets, so it must come after that
        ' call.
        FillReportLists()
        LoadTreeView()
        OperatorSecici1.InitOperatorSecici()

        'Caption buttons; tab view, on the first tab
        lbl_WndClose.Image = imgCloseNormal
        lbl_WndMaximizeExSize.Image = imgMaximizeNormal
        lbl_WndMinimize.Image = imgMinimizeNormal
        pnl_LeftIconMenu.Hide()
        ' Calling the first tab's Click handler directly selects the first tab at start-up.
        lbl_TM_Genel_Click(lbl_TM_Genel, EventArgs.Empty)

        ' Both flags are set only after every step above has finished. LoadSelectedItem runs after
        ' they are set.
        blnApplicationStarted = True
        pblnInitialized = True
        LoadSelectedItem()

        'Full screen, as the maximise button gives it; restore gives the designed size back
        blnFullScreen = True
        ' blnFullScreen is set before WndFullScreen is called.
        WndFullScreen(True)
    End Sub

    ''' <summary>
    ''' One slide menu: its report panels start closed, each title label opens and closes its
    ''' panel, and the header's context menu gets one item a panel that does the same.
    ''' </summary>
    Private Function BuildSlideMenu(ByVal pnlMenus() As Panel, ByVal lblMenus() As Label, ByVal ctmMenu As ContextMenu, ByVal evhClick As EventHandler) As Collection
        Dim colMenu As New Collection
        Dim i As Integer

        ' Clearing the items first means a repeated call does not add duplicate context-menu
        ' entries.
        ctmMenu.MenuItems.Clear()
        For i = 0 To pnlMenus.Length - 1
            ' lblMenu is declared inside the loop, so each lambda captures its own label. Reading
            ' lblMenus(i) inside the lambda would use the loop variable's value after the loop has
            ' ended, which is one past the last index.
            Dim lblMenu As Label = lblMenus(i)
            colMenu.Add(New clsSlideMenu(pnlMenus(i), lblMenu))
            ' A height of 1 is the closed state every panel starts in.
            pnlMenus(i).Height = 1
            AddHandler lblMenu.Click, evhClick
            ' The context-menu item takes the label's text at this moment. When clicked, it calls
            ' the same handler with the label as sender, so the handler cannot tell the two apart.
            ctmMenu.MenuItems.Add(lblMenu.Text, Sub(sender As Object, e As EventArgs) evhClick(lblMenu, e))
        Next
        Return colMenu
    End Function

    ''' <summary>
    ''' The checked lists of the report panels: users, departments, extensions, external lines and
    ''' account codes, each item carrying its id.
    ''' </summary>
    Private Sub FillReportLists()
        ' Each list is cleared before it is filled, so calling this again does not duplicate
        ' items. Select with an empty filter returns every row, ordered by the sort columns.
        Dim drw As DataRow
        Dim clbList As CheckedListBox

        For Each clbList In New CheckedListBox() {clb_Kullanicilar_Rapor1_Kullanicilar, clb_Kullanicilar_Rapor2_Kullanicilar, clb_Kullanicilar_Rapor3_Kullanicilar, clb_Kullanicilar_Rapor4_Kullanicilar}
            clbList.Items.Clear()
            ' Users are sorted by first name, then by last name. Each item shows "first last" and
            ' carries the row's id.
            For Each drw In dtsKullanicilar.Tables(0).Select("", "usr_name, usr_lastname")
                clbList.Items.Add(New clsItemData(drw("usr_name") & " " & drw("usr_lastname"), drw("id")))
            Next
        Next
        For Each clbList In New CheckedListBox() {clb_Departmanlar_Rapor1_Departmanlar, clb_Departmanlar_Rapor2_Departmanlar, clb_Departmanlar_Rapor3_Departmanlar, clb_Departmanlar_Rapor4_Departmanlar, clb_Departmanlar_Rapor5_Departmanlar, clb_Departmanlar_Rapor6_Departmanlar}
            clbList.Items.Clear()
            ' Each department item shows the department name and carries the row's id, sorted by
            ' name.
            For Each drw In dtsDepartmanlar.Tables(0).Select("", "department")
                clbList.Items.Add(New clsItemData(drw("department"), drw("id")))
            Next
        Next
        For Each clbList In New CheckedListBox() {clb_Dahililer_Rapor1_Dahililer, clb_Dahililer_Rapor2_Dahililer, clb_Dahililer_Rapor3_Dahililer, clb_Dahililer_Rapor4_Dahililer}
            clbList.Items.Clear()
            ' Each extension item shows the extension and carries the row's id, sorted by
            ' extension.
            For Each drw In dtsDahililer.Tables(0).Select("", "internal")
                clbList.Items.Add(New clsItemData(drw("internal"), drw("id")))
            Next
        Next
        For Each clbList In New CheckedListBox() {clb_Hatlar_Rapor1_Hatlar, clb_Hatlar_Rapor2_Hatlar, clb_Hatlar_Rapor3_Hatlar, clb_Hatlar_Rapor4_Hatlar}
            clbList.Items.Clear()
            ' An external line shows its name with its trunk in brackets. For example, a tnk_name
            ' of "A" and a tnk_trunk of "7" give "A (7)". The lines are sorted by name.
            For Each drw In dtsHatlar.Tables(0).Select("", "tnk_name")
                clbList.Items.Add(New clsItemData(drw("tnk_name") & " (" & drw("tnk_trunk") & ")", drw("id")))
            Next
        Next
        For Each clbList In New CheckedListBox() {clb_KullaniciKodlari_Rapor1_KullaniciKodlari, clb_KullaniciKodlari_Rapor2_KullaniciKodlari, clb_KullaniciKodlari_Rapor3_KullaniciKodlari, clb_KullaniciKodlari_Rapor4_KullaniciKodlari}
            clbList.Items.Clear()
            ' Each account code item shows the code and carries the row's id, sorted by code.
            For Each drw In dtsAccountCodelar.Tables(0).Select("", "accountcode")
                clbList.Items.Add(New clsItemData(drw("accountcode"), drw("id")))
            Next
        Next
    End Sub

#End Region

End Class
