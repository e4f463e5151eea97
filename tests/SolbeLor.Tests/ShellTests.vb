Imports System.Reflection

''' <summary>
''' The main window: frame, tabs, icon menu, menu bar, slide menus and scrolling.
''' </summary>
Public Class ShellTests

    <Fact>
    Public Sub TabClickShowsItsPanelAloneAndHighlightsOnlyItsTab()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' The general panel is the one shown at start-up.
        Assert.True(IsShown(frm.pnl_Genel))

        ' Clicking the lines tab swaps the panel that fills the window, the heading and the tab
        ' images.
        TestApp.CallMember(frm, "lbl_TM_Hatlar_Click", frm.lbl_TM_Hatlar, EventArgs.Empty)

        Assert.True(IsShown(frm.pnl_Hatlar))
        Assert.Equal(DockStyle.Fill, frm.pnl_Hatlar.Dock)
        Assert.False(IsShown(frm.pnl_Genel))
        Assert.Equal("External Lines", frm.lbl_HeadText.Text)
        ' Tab images are compared by reference with the form's own image fields. The clicked tab
        ' takes its highlight image, and the general tab goes back to its normal one.
        Assert.Same(TestApp.GetField(frm, "imgTab05Highlight"), frm.lbl_TM_Hatlar.Image)
        Assert.Same(TestApp.GetField(frm, "imgTab01Normal"), frm.lbl_TM_Genel.Image)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub TabsAndIconsStayWhileProcessing()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' blnProcess is shared state, and while it is set, tab and icon clicks change nothing. The
        ' Finally clears it so that a failing call does not leave the flag set for later tests.
        blnProcess = True
        Try
            TestApp.CallMember(frm, "lbl_TM_Rehber_Click", frm.lbl_TM_Rehber, EventArgs.Empty)
            TestApp.CallMember(frm, "lbl_LeftMenu_Click", frm.lbl_LM_Rehber, EventArgs.Empty)
        Finally
            blnProcess = False
        End Try
        ' Neither click took effect, so the general panel is still the one shown.
        Assert.True(IsShown(frm.pnl_Genel))
        Assert.False(IsShown(frm.pnl_Rehber))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub IconViewSwitchesPanelsAndTheTabViewComesBackOnTheirTab()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        Assert.True(IsShown(frm.pnl_Tabs))
        Assert.False(IsShown(frm.pnl_LeftIconMenu))

        ' The view switch hides the tab strip, shows the icon menu and relabels its menu item to
        ' name the other view.
        TestApp.CallMember(frm, "mni_SwitchView_Click", frm.mni_SwitchView, EventArgs.Empty)
        Assert.False(IsShown(frm.pnl_Tabs))
        Assert.True(IsShown(frm.pnl_LeftIconMenu))
        Assert.Equal("Tabular View", frm.mni_SwitchView.Text)

        TestApp.CallMember(frm, "lbl_LeftMenu_Click", frm.lbl_LM_KullaniciKodlari, EventArgs.Empty)
        Assert.True(IsShown(frm.pnl_KullaniciKodlari))
        Assert.Equal("Account Codes", frm.lbl_HeadText.Text)

        ' Switching back highlights the tab of the panel picked in icon view, here account codes,
        ' and keeps that panel shown.
        TestApp.CallMember(frm, "mni_SwitchView_Click", frm.mni_SwitchView, EventArgs.Empty)
        Assert.True(IsShown(frm.pnl_Tabs))
        Assert.Equal("Icon View", frm.mni_SwitchView.Text)
        Assert.Same(TestApp.GetField(frm, "imgTab09Highlight"), frm.lbl_TM_KullaniciKodlari.Image)
        Assert.Same(TestApp.GetField(frm, "imgTab01Normal"), frm.lbl_TM_Genel.Image)
        Assert.True(IsShown(frm.pnl_KullaniciKodlari))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub SlideMenuOpensAndClosesThroughItsTimer()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' colSlideMenu_Genel is a Visual Basic Collection, which counts from 1, so item 2 is the
        ' menu of pnl_Genel_SM02. A closed menu is 1 pixel high.
        Dim smMenu As clsSlideMenu = CType(TestApp.GetField(frm, "colSlideMenu_Genel"), Collection)(2)
        Assert.Equal(1, frm.pnl_Genel_SM02.Height)

        ' The click starts the timer, and RunTimer then ticks it until it stops itself, taking 10
        ' ticks to reach the full MenuHeight.
        TestApp.CallMember(frm, "lbl_Genel_SM_Click", frm.lbl_Genel_SM02, EventArgs.Empty)
        Assert.Equal(10, RunTimer(frm, frm.tmr_MenuOpenClose_Genel))
        Assert.Equal(smMenu.MenuHeight, frm.pnl_Genel_SM02.Height)
        Assert.True(smMenu.Opened)
        ' blnMenuProc is set while a menu moves and cleared once the timer is done.
        Assert.False(TestApp.GetField(frm, "blnMenuProc"))

        TestApp.CallMember(frm, "lbl_Genel_SM_Click", frm.lbl_Genel_SM02, EventArgs.Empty)
        ' The flag is already set right after the click, before any tick.
        Assert.True(TestApp.GetField(frm, "blnMenuProc"))
        Assert.Equal(10, RunTimer(frm, frm.tmr_MenuOpenClose_Genel))
        Assert.Equal(1, frm.pnl_Genel_SM02.Height)
        Assert.False(smMenu.Opened)
        Assert.False(TestApp.GetField(frm, "blnMenuProc"))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub IconScrollStopsAtItsLimitsAfterThePaintLaysItOut()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' The scroll area belongs to the icon view, and the paint handler lays out the arrows and
        ' the area between them.
        TestApp.CallMember(frm, "mni_SwitchView_Click", frm.mni_SwitchView, EventArgs.Empty)
        Paint(frm)
        ' The icon panel is taller than the visible area, so the negative difference is the lowest
        ' Top it may reach.
        Dim intLimit As Integer = frm.pnl_ScrollArea.Height - frm.pnl_Icons.Height
        Assert.True(intLimit < 0)
        Assert.Equal(frm.lbl_ScrollUp.Bottom, frm.pnl_ScrollArea.Top)
        Assert.Equal(frm.lbl_ScrollDown.Top, frm.pnl_ScrollArea.Bottom)

        ' 200 ticks are more than the distance needs, so a Top that stops at the limit shows the
        ' clamp.
        Scroll(frm, frm.lbl_ScrollDown, "lbl_ScrollDown_MouseDown", frm.tmr_Scroll, "tmr_Scroll_Tick", 200)
        Assert.Equal(intLimit, frm.pnl_Icons.Top)
        Scroll(frm, frm.lbl_ScrollUp, "lbl_ScrollUp_MouseDown", frm.tmr_Scroll, "tmr_Scroll_Tick", 200)
        Assert.Equal(0, frm.pnl_Icons.Top)

        'A window tall enough for all icons leaves nothing to scroll
        Scroll(frm, frm.lbl_ScrollDown, "lbl_ScrollDown_MouseDown", frm.tmr_Scroll, "tmr_Scroll_Tick", 1)
        ' One tick has first moved the icons off 0. After the window grows by 400 and is painted
        ' again, the Top is back at 0.
        frm.Height += 400
        Paint(frm)
        Assert.Equal(0, frm.pnl_Icons.Top)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub InfoTextScrollStopsAtItsLastLine()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' The info text is taller than its area, so its Top may go down to this negative value and
        ' back up to 0.
        Dim intLimit As Integer = frm.pnl_Genel_GenelInfoArea.Height - frm.lbl_Genel_GenelInfo.Height
        Assert.True(intLimit < 0)

        Scroll(frm, frm.lbl_Genel_GenelInfoScrollDown, "lbl_Genel_GenelInfoScrollDown_MouseDown", frm.tmr_Scroll2, "tmr_Scroll2_Tick", 200)
        Assert.Equal(intLimit, frm.lbl_Genel_GenelInfo.Top)
        Scroll(frm, frm.lbl_Genel_GenelInfoScrollUp, "lbl_Genel_GenelInfoScrollUp_MouseDown", frm.tmr_Scroll2, "tmr_Scroll2_Tick", 200)
        Assert.Equal(0, frm.lbl_Genel_GenelInfo.Top)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub MaximiseFillsTheScreenWithoutDraggingAndRestoreGivesTheWindowBack()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' The window starts maximised, so the first click restores it to the designed 768 x 876
        ' client size.
        Dim rctWindow As New Rectangle(50, 60, 800, 600)
        ' The window starts full screen; restore gives the designed size.
        TestApp.CallMember(frm, "lbl_WndMaximizeExSize_Click", frm.lbl_WndMaximizeExSize, EventArgs.Empty)
        Assert.Equal(New Size(768, 876), frm.ClientSize)
        ' These bounds become the size to return to after maximising.
        frm.Bounds = rctWindow

        TestApp.CallMember(frm, "lbl_WndMaximizeExSize_Click", frm.lbl_WndMaximizeExSize, EventArgs.Empty)
        ' Maximising fills the working area of the window's screen, and a caption drag then leaves
        ' the bounds unchanged.
        Assert.Equal(Screen.FromControl(frm).WorkingArea, frm.Bounds)
        Assert.Same(TestApp.GetField(frm, "imgExSizeNormal"), frm.lbl_WndMaximizeExSize.Image)
        Drag(frm, frm.lbl_Caption, "lbl_Caption", 20, 10)
        Assert.Equal(Screen.FromControl(frm).WorkingArea, frm.Bounds)

        ' Double-clicking the caption restores the saved bounds and the maximise image.
        TestApp.CallMember(frm, "lbl_Caption_DoubleClick", frm.lbl_Caption, EventArgs.Empty)
        Assert.Equal(rctWindow, frm.Bounds)
        Assert.Same(TestApp.GetField(frm, "imgMaximizeNormal"), frm.lbl_WndMaximizeExSize.Image)
        ' Dragging from (10, 10) by (20, 10) moves the window from (50, 60) to (70, 70). Dragging
        ' the corner by (30, 40) then grows 800 x 600 to 830 x 640.
        Drag(frm, frm.lbl_Caption, "lbl_Caption", 20, 10)
        Assert.Equal(New Point(70, 70), frm.Location)
        Drag(frm, frm.lbl_Corner, "lbl_Corner", 30, 40)
        Assert.Equal(New Size(830, 640), frm.Size)
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub QuitIsRefusedWhileProcessingAndOtherwiseClosesTheWindow()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        Try
            ' Quit is tried from the menu under blnProcess and from the close label under
            ' blnOperatorBillingProcess. Both are refused, so the form stays and oc3 stays open,
            ' and the Finally clears both shared flags.
            blnProcess = True
            TestApp.CallMember(frm, "mni_Quit_Click", frm.mni_Quit, EventArgs.Empty)
            blnProcess = False
            blnOperatorBillingProcess = True
            TestApp.CallMember(frm, "lbl_WndClose_Click", frm.lbl_WndClose, EventArgs.Empty)
        Finally
            blnProcess = False
            blnOperatorBillingProcess = False
        End Try
        Assert.False(frm.IsDisposed)
        Assert.Equal(ConnectionState.Open, oc3.State)

        ' With no flag set, quit goes through and disposes the form, so no Dispose follows.
        TestApp.CallMember(frm, "mni_Quit_Click", frm.mni_Quit, EventArgs.Empty)
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAboutWindow()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        Dim lstSeen As List(Of String) = TestApp.WithDialogs(Sub() TestApp.CallMember(frm, "mni_About_Click", frm.mni_About, EventArgs.Empty), TestApp.Answer(DialogResult.OK))
        Assert.Equal(New String() {"About SolbeLor"}, lstSeen.ToArray())
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub HelpOpensTheHelpFileOfTheLanguage()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        ' The expected file sits in the help folder under the application folder.
        Dim strHelp As String = strApplicationFolder & "help" & IO.Path.DirectorySeparatorChar & "zalsalio_easy_help_en.chm"
        'Mono hands the file to its help viewer, which is not installed here, and says so
        Dim lstSeen As List(Of String) = TestApp.WithDialogs(Sub() TestApp.CallMember(frm, "mni_Help_Click", frm.mni_Help, EventArgs.Empty), TestApp.Answer(DialogResult.OK))
        ' The provider's namespace is that file, and the answered message box names it.
        Assert.Equal(strHelp, frm.hlp_Provider.HelpNamespace)
        Assert.Contains(strHelp, lstSeen(0))
        frm.Dispose()
    End Sub

    <Fact>
    Public Sub UpdateCheckStartsTheUpdaterOnceAfterStartAndFromTheMenu()
        TestDb.Reset()
        Dim frm As frm_Main = TestApp.StartMainForm()
        Try
            ' The timer is started by hand and ticked once. It stops itself, so the check runs
            ' once and one updater process appears.
            frm.tmr_GuncellemeKontrol.Start()
            TestApp.CallMember(frm, "tmr_GuncellemeKontrol_Tick", frm.tmr_GuncellemeKontrol, EventArgs.Empty)
            Assert.False(frm.tmr_GuncellemeKontrol.Enabled)
            Assert.Equal(1, WaitForUpdaters(1).Count)

            ' The menu item starts a second updater without waiting on the first.
            TestApp.CallMember(frm, "mni_CheckForUpdates_Click", frm.mni_CheckForUpdates, EventArgs.Empty)
            Assert.Equal(2, WaitForUpdaters(2).Count)
        Finally
            ' WaitForUpdaters(0) returns at once with every updater found, and each one is killed
            ' so none outlives the test.
            For Each prc As Diagnostics.Process In WaitForUpdaters(0)
                prc.Kill()
            Next
        End Try
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' The control's own Visible setting: the form is never shown in a test, so Visible reads False
    ''' for every control on it.
    ''' </summary>
    Private Function IsShown(ByVal ctl As Control) As Boolean
        ' Reads Control's private is_visible field by reflection, which holds the control's own
        ' setting rather than the Visible value that depends on the parent.
        Return CBool(GetType(Control).GetField("is_visible", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(ctl))
    End Function

    ''' <summary>Ticks a started slide-menu timer until it stops; returns the number of ticks.</summary>
    Private Function RunTimer(ByVal frm As frm_Main, ByVal tmr As Timer) As Integer
        Dim intTicks As Integer
        ' The 1000-tick cap ends the loop if the timer never stops. The returned count then fails
        ' the 10-tick check instead of hanging.
        Do While tmr.Enabled And intTicks < 1000
            TestApp.CallMember(frm, "tmr_MenuOpenClose_Tick", tmr, EventArgs.Empty)
            intTicks += 1
        Loop
        Return intTicks
    End Function

    ''' <summary>Presses the left button on a scroll label, then lets its timer tick intTicks times.</summary>
    Private Sub Scroll(ByVal frm As frm_Main, ByVal lbl As Label, ByVal strMouseDown As String, ByVal tmr As Timer, ByVal strTick As String, ByVal intTicks As Integer)
        ' MouseDown at (5, 5) starts the scrolling, and each call to the tick handler moves the
        ' content one step.
        TestApp.CallMember(frm, strMouseDown, lbl, New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        For i As Integer = 1 To intTicks
            TestApp.CallMember(frm, strTick, tmr, EventArgs.Empty)
        Next
    End Sub

    Private Sub Paint(ByVal frm As frm_Main)
        ' The form is never shown, so it paints into an off-screen bitmap of its own size; Using
        ' disposes both the bitmap and the graphics.
        Using bmp As New Bitmap(frm.Width, frm.Height), g As Graphics = Graphics.FromImage(bmp)
            TestApp.CallMember(frm, "frm_Main_Paint", frm, New PaintEventArgs(g, New Rectangle(Point.Empty, frm.Size)))
        End Using
    End Sub

    ''' <summary>Presses the left button on a label at (10, 10) and moves it by (dx, dy).</summary>
    Private Sub Drag(ByVal frm As frm_Main, ByVal lbl As Label, ByVal strLabel As String, ByVal intDX As Integer, ByVal intDY As Integer)
        ' The handlers work from the offset between the press and move points, so moving to (10 +
        ' dx, 10 + dy) shifts the window, or its size, by (dx, dy).
        TestApp.CallMember(frm, strLabel & "_MouseDown", lbl, New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        TestApp.CallMember(frm, strLabel & "_MouseMove", lbl, New MouseEventArgs(MouseButtons.Left, 0, 10 + intDX, 10 + intDY, 0))
    End Sub

    ''' <summary>
    ''' The running AutoUpdateTool.exe processes (by their command line), waiting up to 5 seconds
    ''' for intCount of them.
    ''' </summary>
    Private Function WaitForUpdaters(ByVal intCount As Integer) As List(Of Diagnostics.Process)
        Dim lstFound As New List(Of Diagnostics.Process)
        Dim dtmEnd As Date = Now.AddSeconds(5)
        Do
            lstFound.Clear()
            ' Each process's command line is read from /proc, where arguments are separated by
            ' NUL, so the match needs the program name followed by its argument.
            For Each prc As Diagnostics.Process In Diagnostics.Process.GetProcesses()
                Try
                    ' A process that ends, or whose file cannot be read, throws and is skipped.
                    If IO.File.ReadAllText("/proc/" & prc.Id & "/cmdline").Contains("AutoUpdateTool.exe" & vbNullChar & "Prirara\ZalsalioEasy,caesy") Then lstFound.Add(prc)
                Catch ex As Exception
                End Try
            Next
            ' Polls every 100 ms until intCount updaters are running or 5 seconds pass; with
            ' intCount 0 the first pass returns.
            If lstFound.Count >= intCount Or Now > dtmEnd Then Return lstFound
            Threading.Thread.Sleep(100)
        Loop
    End Function

End Class
