Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Window, tabs and panels "

    ''' <summary>
    ''' Full screen fills the working area of the window's screen; the size and place before it are
    ''' kept and given back on restore.
    ''' </summary>
    Private Sub WndFullScreen(ByVal blnFull As Boolean)
        If blnFull Then
            intWindowLeft = Me.Left
            intWindowTop = Me.Top
            intWindowWidth = Me.Width
            intWindowHeight = Me.Height
            Me.Bounds = Screen.FromControl(Me).WorkingArea
            lbl_WndMaximizeExSize.Image = imgExSizeNormal
        Else
            Me.Bounds = New Rectangle(intWindowLeft, intWindowTop, intWindowWidth, intWindowHeight)
            lbl_WndMaximizeExSize.Image = imgMaximizeNormal
        End If
    End Sub

    Private Sub UnselectAllTabs()
        lbl_TM_Genel.Image = imgTab01Normal
        lbl_TM_Departmanlar.Image = imgTab02Normal
        lbl_TM_Kullanicilar.Image = imgTab03Normal
        lbl_TM_Dahililer.Image = imgTab04Normal
        lbl_TM_Hatlar.Image = imgTab05Normal
        lbl_TM_Rehber.Image = imgTab06Normal
        lbl_TM_Telekomlar.Image = imgTab07Normal
        lbl_TM_OperatorSecici.Image = imgTab08Normal
        lbl_TM_KullaniciKodlari.Image = imgTab09Normal
    End Sub

    ''' <summary>
    ''' Shows the section panel of a tab or left menu Tag ("1".."9", the order of colLeftMenu) over
    ''' the whole work area, hides the others and writes the section's name (the panel's Tag) in
    ''' the head.
    ''' </summary>
    Private Sub PreparePanel(ByVal objTag As Object)
        Dim pnlSections() As Panel = {pnl_Genel, pnl_Departmanlar, pnl_Kullanicilar, pnl_Dahililer, pnl_Hatlar, pnl_Rehber, pnl_Telekomlar, pnl_OperatorSecici, pnl_KullaniciKodlari}
        Dim i As Integer

        intSelectedMenuIndex = Int(objTag)
        For i = 0 To pnlSections.Length - 1
            pnlSections(i).Dock = DockStyle.Fill
            pnlSections(i).Visible = (i = intSelectedMenuIndex - 1)
        Next
        lbl_HeadText.Text = pnlSections(intSelectedMenuIndex - 1).Tag
    End Sub

    ''' <summary>
    ''' Tab view shows the tabs, icon view the left icon menu. Back in tab view the tab of the
    ''' section shown is clicked, so it is the highlighted one.
    ''' </summary>
    Private Sub mni_SwitchView_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_SwitchView.Click
        Dim ctlTab As Control

        blnTabView = Not blnTabView
        pnl_Tabs.Visible = blnTabView
        pnl_LeftIconMenu.Visible = Not blnTabView
        mni_SwitchView.Text = myDictionary(IIf(blnTabView, "Icon View", "Tabular View"))

        If blnTabView Then
            For Each ctlTab In pnl_Tabs.Controls
                If TypeOf ctlTab Is Label And ctlTab.Tag = CStr(intSelectedMenuIndex) Then InvokeOnClick(ctlTab, EventArgs.Empty)
            Next
        End If
    End Sub

#End Region

#Region " Menu bar "

    Private Sub mni_Quit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_Quit.Click
        lbl_WndClose_Click(sender, e)
    End Sub

    Private Sub mni_About_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_About.Click
        Dim frmHakkinda As New frm_Hakkinda
        frmHakkinda.ShowDialog()
        frmHakkinda.Dispose()
        frmHakkinda = Nothing
    End Sub

    Private Sub mni_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_Help.Click
        hlp_Provider.HelpNamespace = strHelpFolder & strHelpFile
        Help.ShowHelp(Me, hlp_Provider.HelpNamespace)
    End Sub

    Private Sub mni_CheckForUpdates_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mni_CheckForUpdates.Click
        CheckUpdates()
    End Sub

    ''' <summary>
    ''' Started at the end of the start-up: looks for updates once, shortly after, then stops.
    ''' </summary>
    Private Sub tmr_GuncellemeKontrol_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmr_GuncellemeKontrol.Tick
        tmr_GuncellemeKontrol.Stop()
        CheckUpdates()
    End Sub

#End Region

#Region " Slide menus "

    ''' <summary>
    ''' One frame of the slide set going by the lbl_*_SM_Click handlers, on the slide menu of the
    ''' timer that ticks: the panel grows or shrinks by intMenuDirection; at its full height
    ''' (MenuHeight) it is open, at 1 closed, and the animation ends.
    ''' </summary>
    Private Sub tmr_MenuOpenClose_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmr_MenuOpenClose_Genel.Tick, tmr_MenuOpenClose_Departmanlar.Tick, tmr_MenuOpenClose_Kullanicilar.Tick, tmr_MenuOpenClose_Dahililer.Tick, tmr_MenuOpenClose_KullaniciKodlari.Tick, tmr_MenuOpenClose_Hatlar.Tick
        Dim tmrMenus() As Timer = {tmr_MenuOpenClose_Genel, tmr_MenuOpenClose_Departmanlar, tmr_MenuOpenClose_Kullanicilar, tmr_MenuOpenClose_Dahililer, tmr_MenuOpenClose_KullaniciKodlari, tmr_MenuOpenClose_Hatlar}
        Dim colSlideMenus() As Collection = {colSlideMenu_Genel, colSlideMenu_Departmanlar, colSlideMenu_Kullanicilar, colSlideMenu_Dahililer, colSlideMenu_KullaniciKodlari, colSlideMenu_Hatlar}

        With CType(colSlideMenus(Array.IndexOf(tmrMenus, sender))(intMenuIndex), clsSlideMenu)
            .panel.Height = Math.Max(1, Math.Min(.MenuHeight, .panel.Height + intMenuDirection))
            If .panel.Height = .MenuHeight Or .panel.Height = 1 Then
                .Opened = (.panel.Height = .MenuHeight)
                CType(sender, Timer).Stop()
                blnMenuProc = False
            End If
        End With
    End Sub

#End Region

#Region " Scrolling "

    ''' <summary>
    ''' Lays out the left icon menu: the arrows at its top and bottom, the scroll area between
    ''' them, and how far pnl_Icons may move up in it (intScrollLimit, 0 when all icons fit).
    ''' </summary>
    Private Sub CalculateScrollObjectPositions()
        lbl_ScrollUp.Top = 0
        lbl_ScrollDown.Top = pnl_LeftIconMenu.Height - lbl_ScrollDown.Height
        pnl_ScrollArea.Top = lbl_ScrollUp.Bottom
        pnl_ScrollArea.Height = Math.Max(0, lbl_ScrollDown.Top - pnl_ScrollArea.Top)
        intScrollLimit = Math.Min(0, pnl_ScrollArea.Height - pnl_Icons.Height)
    End Sub

    ''' <summary>
    ''' Puts pnl_Icons at intTop, kept between intScrollLimit and 0.
    ''' </summary>
    Private Sub CheckScrollLimits(ByVal intTop As Integer)
        pnl_Icons.Top = Math.Max(intScrollLimit, Math.Min(0, intTop))
    End Sub

    Private Sub tmr_Scroll_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmr_Scroll.Tick
        CheckScrollLimits(pnl_Icons.Top + intScrollStep)
    End Sub

    ''' <summary>
    ''' Moves the info text chosen by the scroll labels inside its area, no further than its last
    ''' line reaching the bottom of the area (intScrollLimit2) or its first line the top.
    ''' </summary>
    Private Sub tmr_Scroll2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmr_Scroll2.Tick
        intScrollLimit2 = Math.Min(0, pnlInfoArea.Height - lblInfoScroll.Height)
        lblInfoScroll.Top = Math.Max(intScrollLimit2, Math.Min(0, lblInfoScroll.Top + intScrollStep2))
    End Sub

#End Region

End Class
