' Handles the main form's mouse and click events for several features: toggling the Hatlar slide
' menus, repeat scrolling through arrow labels, switching the Rehber tabs, opening the banner link
' in the browser registered for http, and the select-all and clear links on the report checklists.
' The scroll handlers never move anything themselves. They only set the sign of a shared step
' value and start or stop a timer, so the sign chosen on MouseDown is the only direction the timer
' receives. The info-area arrows share a single timer, tmr_Scroll2. Each arrow names its target
' label and panel through the form fields lblInfoScroll and pnlInfoArea, and it must assign them
' before starting the timer. The slide menu click sets blnMenuProc, intMenuIndex and
' intMenuDirection before starting tmr_MenuOpenClose_Hatlar.
Imports Microsoft.Win32

Partial Public Class frm_Main
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Toggles one Hatlar slide menu. The clicked label's Tag holds the menu's position in
	''' colSlideMenu_Hatlar, which is read 1-based here, the same way as in the loop in
	''' lbl_Hatlar_SM_Top_MouseDown. The method has no Handles clause, so it runs only when attached
	''' with AddHandler or called directly.
	''' </summary>
	Private Sub lbl_Hatlar_SM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' blnMenuProc is set to True below before the timer starts. While it stays True, every
        ' further click is ignored, so a second click cannot overwrite intMenuIndex or
        ' intMenuDirection in the middle of an animation.
        If blnMenuProc = False Then
            ' Int truncates the Tag value. A Tag of 3 selects the third slide menu in the
            ' collection.
            intMenuIndex = Int(CType(sender, System.Windows.Forms.Label).Tag)
            ' The step size is the menu height spread over intSlideFrames ticks. This branch only
            ' carries over the previous sign, and the Opened test below then sets the sign for
            ' real. Example: a MenuHeight of 120 with intSlideFrames 10 gives a step of 12.
            If intMenuDirection >= 0 Then
                intMenuDirection = ((CType(colSlideMenu_Hatlar.Item(intMenuIndex), clsSlideMenu).MenuHeight) / intSlideFrames)
            Else
                intMenuDirection = -((CType(colSlideMenu_Hatlar.Item(intMenuIndex), clsSlideMenu).MenuHeight) / intSlideFrames)
            End If
            ' An open menu gets a negative step and shrinks, for example by -12 per tick. A closed
            ' menu gets the positive step and grows.
            If CType(colSlideMenu_Hatlar.Item(intMenuIndex), clsSlideMenu).Opened = True Then
                intMenuDirection = -Math.Abs(intMenuDirection)
            Else
                intMenuDirection = Math.Abs(intMenuDirection)
                ' A menu being opened is first reset to a 1-pixel panel. Each opening therefore
                ' starts from the same height, whatever height the panel was last left at.
                CType(colSlideMenu_Hatlar.Item(intMenuIndex), clsSlideMenu).panel.Height = 1
            End If
            ' The guard is raised before Start, so it is already in place when the first tick
            ' arrives.
            blnMenuProc = True
            tmr_MenuOpenClose_Hatlar.Start()
        End If
    End Sub

	''' <summary>
	''' Only the leftmost 20 pixels of the top label react. This is the same strip where MouseMove
	''' shows the hand cursor, and any mouse button opens the context menu there.
	''' </summary>
	Private Sub lbl_Hatlar_SM_Top_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Hatlar_SM_Top.MouseDown
		
		' Serves as both the 1-based collection index and, minus one, the 0-based menu item index.
		Dim intTag As Integer
		If e.X < 20 Then
            ' Each check mark is synced to whether the matching slide menu is open. Menu items are
            ' 0-based while the collection is read from 1, hence intTag - 1. ctm_Hatlar_Rapor must
            ' have at least as many items as colSlideMenu_Hatlar has menus, or the Item lookup
            ' throws.
            For intTag = 1 To colSlideMenu_Hatlar.Count
                ctm_Hatlar_Rapor.MenuItems.Item(intTag - 1).Checked = CType(colSlideMenu_Hatlar.Item(intTag), clsSlideMenu).Opened
            Next
            ' The point is relative to the label, so the menu appears 170 pixels left of the
            ' label's left edge, level with its top.
            ctm_Hatlar_Rapor.Show(CType(sender, System.Windows.Forms.Control), New Point(-170, 0))
        End If
	End Sub
	
	''' <summary>
	''' Gives visual feedback for the 20-pixel hotspot that MouseDown uses. Change both values
	''' together, or the hand cursor and the clickable area will drift apart.
	''' </summary>
	Private Sub lbl_Hatlar_SM_Top_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Hatlar_SM_Top.MouseMove
		If e.X < 20 Then
			CType(sender, System.Windows.Forms.Label).Cursor = System.Windows.Forms.Cursors.Hand
		Else
			CType(sender, System.Windows.Forms.Label).Cursor = System.Windows.Forms.Cursors.Default
		End If
	End Sub

	''' <summary>
	''' While the button is pressed, the image switches to the non-hover picture. MouseUp restores
	''' the hover picture, because the pointer is still over the label.
	''' </summary>
	Private Sub lbl_ScrollDown_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_ScrollDown.MouseDown
		CType(sender, System.Windows.Forms.Label).Image = imgOkAlt1
		' Only the left button starts scrolling, although any button swaps the image. Math.Abs
		' keeps the step's size and sets only its sign. A step of 5 becomes -5 here and 5 in
		' lbl_ScrollUp_MouseDown, and both share tmr_Scroll.
		If e.Button = System.Windows.Forms.MouseButtons.Left Then
			intScrollStep = -Math.Abs(intScrollStep)
			tmr_Scroll.Start()
		End If
		
	End Sub
	
	''' <summary>
	''' Stops the timer on any button release, so scrolling lasts only while the button is held.
	''' </summary>
	Private Sub lbl_ScrollDown_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_ScrollDown.MouseUp
		CType(sender, System.Windows.Forms.Label).Image = imgOkAlt2
		tmr_Scroll.Stop()
	End Sub
	
	''' <summary>
	''' Enter and Leave alternate between the two pictures as a hover effect. MouseDown and MouseUp
	''' reuse the same pair to show the pressed state.
	''' </summary>
	Private Sub lbl_ScrollDown_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_ScrollDown.MouseEnter
		CType(sender, System.Windows.Forms.Label).Image = imgOkAlt2
	End Sub
	
	Private Sub lbl_ScrollDown_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_ScrollDown.MouseLeave
		CType(sender, System.Windows.Forms.Label).Image = imgOkAlt1
	End Sub
	
	''' <summary>
	''' Mirrors lbl_ScrollDown_MouseDown with a positive step. Pressing either arrow overwrites the
	''' sign left by the other, so the last press decides the direction.
	''' </summary>
	Private Sub lbl_ScrollUp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_ScrollUp.MouseDown
		CType(sender, System.Windows.Forms.Label).Image = imgOkUst1
		If e.Button = System.Windows.Forms.MouseButtons.Left Then
			intScrollStep = Math.Abs(intScrollStep)
			tmr_Scroll.Start()
		End If
	End Sub
	
	''' <summary>
	''' Same release rule as the down arrow: any button stops tmr_Scroll.
	''' </summary>
	Private Sub lbl_ScrollUp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_ScrollUp.MouseUp
		CType(sender, System.Windows.Forms.Label).Image = imgOkUst2
		tmr_Scroll.Stop()
	End Sub
	
	''' <summary>
	''' Hover picture for the up arrow. Leave restores the plain picture.
	''' </summary>
	Private Sub lbl_ScrollUp_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_ScrollUp.MouseEnter
		CType(sender, System.Windows.Forms.Label).Image = imgOkUst2
	End Sub
	
	Private Sub lbl_ScrollUp_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_ScrollUp.MouseLeave
		CType(sender, System.Windows.Forms.Label).Image = imgOkUst1
	End Sub
	
    ''' <summary>
    ''' Each info-area arrow points the shared tmr_Scroll2 at its own label and panel before
    ''' starting it. There is only one pair of target fields, so only the area whose arrow was
    ''' pressed last moves. The targets are assigned even for a non-left click, which does not start
    ''' the timer.
    ''' </summary>
    Private Sub lbl_Genel_GenelInfoScrollDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_GenelInfoScrollDown.MouseDown
        lblInfoScroll = lbl_Genel_GenelInfo
        pnlInfoArea = pnl_Genel_GenelInfoArea
        ' Down gives intScrollStep2 a negative sign and up a positive one. The magnitude is never
        ' changed here.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = -Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    ''' <summary>
    ''' Releasing any button stops tmr_Scroll2, whichever area it is currently moving.
    ''' </summary>
    Private Sub lbl_Genel_GenelInfoScrollDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_GenelInfoScrollDown.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    ''' <summary>
    ''' Unlike lbl_ScrollDown, the info-area arrows change picture only on Enter and Leave, not
    ''' while pressed.
    ''' </summary>
    Private Sub lbl_Genel_GenelInfoScrollDown_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_GenelInfoScrollDown.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi2
    End Sub
    Private Sub lbl_Genel_GenelInfoScrollDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_GenelInfoScrollDown.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi1
    End Sub
    ''' <summary>
    ''' Uses the same target label and panel as this area's down arrow. Only the sign of the step
    ''' differs.
    ''' </summary>
    Private Sub lbl_Genel_GenelInfoScrollUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_GenelInfoScrollUp.MouseDown
        lblInfoScroll = lbl_Genel_GenelInfo
        pnlInfoArea = pnl_Genel_GenelInfoArea
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    Private Sub lbl_Genel_GenelInfoScrollUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_GenelInfoScrollUp.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    ''' <summary>
    ''' Up arrows use the imgOkYukari pair; down arrows use the imgOkAsagi pair.
    ''' </summary>
    Private Sub lbl_Genel_GenelInfoScrollUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_GenelInfoScrollUp.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkYukari2
    End Sub
    Private Sub lbl_Genel_GenelInfoScrollUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_GenelInfoScrollUp.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkYukari1
    End Sub

    ''' <summary>
    ''' The same pattern applied to the department info area on the Genel page. A new area needs its
    ''' own label and panel assigned in both of its MouseDown handlers, or the timer keeps moving
    ''' the previously chosen area.
    ''' </summary>
    Private Sub lbl_Genel_DepartmanInfoScrollDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_DepartmanInfoScrollDown.MouseDown
        lblInfoScroll = lbl_Genel_DepartmanInfo
        pnlInfoArea = pnl_Genel_DepartmanInfoArea
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = -Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    Private Sub lbl_Genel_DepartmanInfoScrollDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_DepartmanInfoScrollDown.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    Private Sub lbl_Genel_DepartmanInfoScrollDown_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_DepartmanInfoScrollDown.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi2
    End Sub
    Private Sub lbl_Genel_DepartmanInfoScrollDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_DepartmanInfoScrollDown.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi1
    End Sub
    ''' <summary>
    ''' Up arrow for the same department area, with a positive step.
    ''' </summary>
    Private Sub lbl_Genel_DepartmanInfoScrollUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_DepartmanInfoScrollUp.MouseDown
        lblInfoScroll = lbl_Genel_DepartmanInfo
        pnlInfoArea = pnl_Genel_DepartmanInfoArea
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    Private Sub lbl_Genel_DepartmanInfoScrollUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_DepartmanInfoScrollUp.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    Private Sub lbl_Genel_DepartmanInfoScrollUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_DepartmanInfoScrollUp.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkYukari2
    End Sub
    Private Sub lbl_Genel_DepartmanInfoScrollUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_DepartmanInfoScrollUp.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkYukari1
    End Sub

    ''' <summary>
    ''' The same pattern for the user info area on the Genel page.
    ''' </summary>
    Private Sub lbl_Genel_KullaniciInfoScrollDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_KullaniciInfoScrollDown.MouseDown
        lblInfoScroll = lbl_Genel_KullaniciInfo
        pnlInfoArea = pnl_Genel_KullaniciInfoArea
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = -Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    Private Sub lbl_Genel_KullaniciInfoScrollDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_KullaniciInfoScrollDown.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    Private Sub lbl_Genel_KullaniciInfoScrollDown_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_KullaniciInfoScrollDown.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi2
    End Sub
    Private Sub lbl_Genel_KullaniciInfoScrollDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_KullaniciInfoScrollDown.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi1
    End Sub
    ''' <summary>
    ''' Up arrow for the user info area. The targets match those of its down arrow.
    ''' </summary>
    Private Sub lbl_Genel_KullaniciInfoScrollUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_KullaniciInfoScrollUp.MouseDown
        lblInfoScroll = lbl_Genel_KullaniciInfo
        pnlInfoArea = pnl_Genel_KullaniciInfoArea
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    Private Sub lbl_Genel_KullaniciInfoScrollUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_KullaniciInfoScrollUp.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    Private Sub lbl_Genel_KullaniciInfoScrollUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_KullaniciInfoScrollUp.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkYukari2
    End Sub
    Private Sub lbl_Genel_KullaniciInfoScrollUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Genel_KullaniciInfoScrollUp.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkYukari1
    End Sub

    ''' <summary>
    ''' The same pattern for the department info area on the Departmanlar page, which has its own
    ''' label and panel, separate from the Genel page.
    ''' </summary>
    Private Sub lbl_Departmanlar_DepartmanInfoScrollDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Departmanlar_DepartmanInfoScrollDown.MouseDown
        lblInfoScroll = lbl_Departmanlar_DepartmanInfo
        pnlInfoArea = pnl_Departmanlar_DepartmanInfoArea
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = -Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    Private Sub lbl_Departmanlar_DepartmanInfoScrollDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Departmanlar_DepartmanInfoScrollDown.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    Private Sub lbl_Departmanlar_DepartmanInfoScrollDown_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Departmanlar_DepartmanInfoScrollDown.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi2
    End Sub
    Private Sub lbl_Departmanlar_DepartmanInfoScrollDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Departmanlar_DepartmanInfoScrollDown.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi1
    End Sub
    ''' <summary>
    ''' Up arrow for the Departmanlar page's info area.
    ''' </summary>
    Private Sub lbl_Departmanlar_DepartmanInfoScrollUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Departmanlar_DepartmanInfoScrollUp.MouseDown
        lblInfoScroll = lbl_Departmanlar_DepartmanInfo
        pnlInfoArea = pnl_Departmanlar_DepartmanInfoArea
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    Private Sub lbl_Departmanlar_DepartmanInfoScrollUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Departmanlar_DepartmanInfoScrollUp.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    Private Sub lbl_Departmanlar_DepartmanInfoScrollUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Departmanlar_DepartmanInfoScrollUp.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkYukari2
    End Sub
    Private Sub lbl_Departmanlar_DepartmanInfoScrollUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Departmanlar_DepartmanInfoScrollUp.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkYukari1
    End Sub

    ''' <summary>
    ''' The same pattern for the user info area on the Kullanicilar page.
    ''' </summary>
    Private Sub lbl_Kullanicilar_KullaniciInfoScrollDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Kullanicilar_KullaniciInfoScrollDown.MouseDown
        lblInfoScroll = lbl_Kullanicilar_KullaniciInfo
        pnlInfoArea = pnl_Kullanicilar_KullaniciInfoArea
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = -Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    Private Sub lbl_Kullanicilar_KullaniciInfoScrollDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Kullanicilar_KullaniciInfoScrollDown.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    Private Sub lbl_Kullanicilar_KullaniciInfoScrollDown_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Kullanicilar_KullaniciInfoScrollDown.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi2
    End Sub
    Private Sub lbl_Kullanicilar_KullaniciInfoScrollDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Kullanicilar_KullaniciInfoScrollDown.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi1
    End Sub
    ''' <summary>
    ''' Up arrow for the Kullanicilar page's info area.
    ''' </summary>
    Private Sub lbl_Kullanicilar_KullaniciInfoScrollUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Kullanicilar_KullaniciInfoScrollUp.MouseDown
        lblInfoScroll = lbl_Kullanicilar_KullaniciInfo
        pnlInfoArea = pnl_Kullanicilar_KullaniciInfoArea
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    Private Sub lbl_Kullanicilar_KullaniciInfoScrollUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Kullanicilar_KullaniciInfoScrollUp.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    Private Sub lbl_Kullanicilar_KullaniciInfoScrollUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Kullanicilar_KullaniciInfoScrollUp.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkYukari2
    End Sub
    Private Sub lbl_Kullanicilar_KullaniciInfoScrollUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Kullanicilar_KullaniciInfoScrollUp.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkYukari1
    End Sub

    ''' <summary>
    ''' The same pattern for the line info area on the Hatlar page.
    ''' </summary>
    Private Sub lbl_Hatlar_HatInfoScrollDown_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Hatlar_HatInfoScrollDown.MouseDown
        lblInfoScroll = lbl_Hatlar_HatInfo
        pnlInfoArea = pnl_Hatlar_HatInfoArea
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = -Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    Private Sub lbl_Hatlar_HatInfoScrollDown_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Hatlar_HatInfoScrollDown.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    Private Sub lbl_Hatlar_HatInfoScrollDown_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Hatlar_HatInfoScrollDown.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi2
    End Sub
    Private Sub lbl_Hatlar_HatInfoScrollDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Hatlar_HatInfoScrollDown.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkAsagi1
    End Sub
    ''' <summary>
    ''' Up arrow for the Hatlar info area. Its positive step scrolls in the opposite direction from
    ''' the down arrow.
    ''' </summary>
    Private Sub lbl_Hatlar_HatInfoScrollUp_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Hatlar_HatInfoScrollUp.MouseDown
        lblInfoScroll = lbl_Hatlar_HatInfo
        pnlInfoArea = pnl_Hatlar_HatInfoArea
        If e.Button = Windows.Forms.MouseButtons.Left Then
            intScrollStep2 = Math.Abs(intScrollStep2)
            tmr_Scroll2.Start()
        End If
    End Sub
    Private Sub lbl_Hatlar_HatInfoScrollUp_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Hatlar_HatInfoScrollUp.MouseUp
        tmr_Scroll2.Stop()
    End Sub
    Private Sub lbl_Hatlar_HatInfoScrollUp_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Hatlar_HatInfoScrollUp.MouseEnter
        CType(sender, Windows.Forms.Label).Image = imgOkYukari2
    End Sub
    Private Sub lbl_Hatlar_HatInfoScrollUp_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Hatlar_HatInfoScrollUp.MouseLeave
        CType(sender, Windows.Forms.Label).Image = imgOkYukari1
    End Sub

    ''' <summary>
    ''' Each of the three tab handlers shows exactly one panel, hides the other two, and gives only
    ''' the chosen tab clrTabHoverColor. Adding a tab means updating all of them, or panels and
    ''' highlights will overlap.
    ''' </summary>
    Private Sub lbl_Rehber_Tab_Listele_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Rehber_Tab_Listele.Click
        pnl_Rehber_Listele.Show()
        pnl_Rehber_YeniKayit.Hide()
        pnl_Rehber_Arama.Hide()
        lbl_Rehber_Tab_Listele.BackColor = clrTabHoverColor
        lbl_Rehber_Tab_YeniKayit.BackColor = clrTabNormalColor
        lbl_Rehber_Tab_Arama.BackColor = clrTabNormalColor
    End Sub
    ''' <summary>
    ''' Selects the new-record tab with the same show-one, hide-the-rest rule.
    ''' </summary>
    Private Sub lbl_Rehber_Tab_YeniKayit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Rehber_Tab_YeniKayit.Click
        pnl_Rehber_Listele.Hide()
        pnl_Rehber_YeniKayit.Show()
        pnl_Rehber_Arama.Hide()
        lbl_Rehber_Tab_Listele.BackColor = clrTabNormalColor
        lbl_Rehber_Tab_YeniKayit.BackColor = clrTabHoverColor
        lbl_Rehber_Tab_Arama.BackColor = clrTabNormalColor
    End Sub
    ''' <summary>
    ''' Selects the search tab. Its label is the only one left highlighted.
    ''' </summary>
    Private Sub lbl_Rehber_Tab_Arama_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_Rehber_Tab_Arama.Click
        pnl_Rehber_Listele.Hide()
        pnl_Rehber_YeniKayit.Hide()
        pnl_Rehber_Arama.Show()
        lbl_Rehber_Tab_Listele.BackColor = clrTabNormalColor
        lbl_Rehber_Tab_YeniKayit.BackColor = clrTabNormalColor
        lbl_Rehber_Tab_Arama.BackColor = clrTabHoverColor
    End Sub

    ''' <summary>
    ''' Opens strBannerLink in the program registered under HKEY_CLASSES_ROOT for the http open
    ''' command. With an empty link, nothing happens except the final Close.
    ''' </summary>
    Private Sub lbl_Banner_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Banner.Click
        Dim cmd As RegistryKey = Registry.ClassesRoot
        If Not strBannerLink = "" Then
            Try
                cmd = cmd.OpenSubKey("http\\shell\\open\\command") ' web üzerinden açılan dosyaları nasıl çalıştıracağını tutuyor.
                ' If the subkey is missing, cmd becomes Nothing and GetValue throws. If the
                ' default value is missing, CStr gives Nothing and value.Length throws. Either way
                ' the Catch reports the error.
                Dim value As String = CStr(cmd.GetValue("")) ' varsayılan değeri aldık.

                Dim path As String, offset As Integer, len As Integer

                ' The length test holds only when the value contains exactly two quote characters.
                ' In that case the path is the text between them. Example: "C:\B\b.exe" -url %1
                ' gives an offset of 1, a last quote at 11 and a length of 10, so the path is
                ' C:\B\b.exe. With no quotes or with more than two, the whole value, arguments
                ' included, becomes the path.
                If value.Length = value.Replace("""", "").Length + 2 Then ' tırnak işaretinin varlığı kontrol edilir.
                    offset = value.IndexOf(""""c) + 1
                    len = value.LastIndexOf(""""c) - offset
                    path = value.Substring(offset, len)
                Else
                    path = value
                End If

                ' The link is passed as one quoted argument. Any quote inside it becomes %22, so
                ' it cannot end the quoting early; a"b is sent as "a%22b".
                Process.Start(path, """" & strBannerLink.Replace("""", "%22") & """") ' tarayıcıyı başlatır
            Catch ex As Exception
                ' Logs the exception with a location tag. The message box texts are looked up in
                ' myDictionary by their English keys.
                ErrorHandler(ex, "frm_Main->lbl_Banner_Click")
                MessageBox.Show(myDictionary.Item("An Error Occured While Accessing To URL") & vbCrLf & vbCrLf & myDictionary("Error Message:") & vbCrLf & ex.Message, myDictionary("Error!"), MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        End If
        ' Sits outside the Try, so it runs both after success and after a caught error. It closes
        ' whichever key cmd last referred to: the opened subkey, or ClassesRoot itself when the
        ' link is empty.
        If cmd IsNot Nothing Then cmd.Close()
    End Sub

	''' <summary>
	''' Each report's two links call CListBox_SelectUnselectAll on that report's checked list box.
	''' The select-all link passes True and the clear link passes False.
	''' </summary>
	Private Sub llb_Departmanlar_Rapor1_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor1_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor1_Departmanlar, True)
	End Sub
	''' <summary>
	''' Clear link for the first department report's list.
	''' </summary>
	Private Sub llb_Departmanlar_Rapor1_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor1_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor1_Departmanlar, False)
	End Sub

	''' <summary>
	''' Department reports 2 through 6 follow the same pairing. Each pair must name its own report's
	''' list box.
	''' </summary>
	Private Sub llb_Departmanlar_Rapor2_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor2_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor2_Departmanlar, True)
	End Sub
	Private Sub llb_Departmanlar_Rapor2_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor2_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor2_Departmanlar, False)
	End Sub
	
	''' <summary>
	''' Select-all link for the third department report.
	''' </summary>
	Private Sub llb_Departmanlar_Rapor3_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor3_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor3_Departmanlar, True)
	End Sub
	Private Sub llb_Departmanlar_Rapor3_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor3_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor3_Departmanlar, False)
	End Sub

	''' <summary>
	''' Select-all link for the fourth department report.
	''' </summary>
	Private Sub llb_Departmanlar_Rapor4_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor4_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor4_Departmanlar, True)
	End Sub
	Private Sub llb_Departmanlar_Rapor4_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor4_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor4_Departmanlar, False)
	End Sub
	
	''' <summary>
	''' Select-all link for the fifth department report.
	''' </summary>
	Private Sub llb_Departmanlar_Rapor5_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor5_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor5_Departmanlar, True)
	End Sub
	Private Sub llb_Departmanlar_Rapor5_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor5_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor5_Departmanlar, False)
	End Sub
	
	''' <summary>
	''' Select-all link for the sixth department report. Its clear link follows.
	''' </summary>
	Private Sub llb_Departmanlar_Rapor6_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor6_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor6_Departmanlar, True)
	End Sub
	Private Sub llb_Departmanlar_Rapor6_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Departmanlar_Rapor6_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Departmanlar_Rapor6_Departmanlar, False)
	End Sub
	
	
	''' <summary>
	''' The user reports 1 through 4 use the same True and False pairing on their own list boxes.
	''' </summary>
	Private Sub llb_Kullanicilar_Rapor1_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Kullanicilar_Rapor1_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Kullanicilar_Rapor1_Kullanicilar, True)
	End Sub
	Private Sub llb_Kullanicilar_Rapor1_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Kullanicilar_Rapor1_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Kullanicilar_Rapor1_Kullanicilar, False)
	End Sub
	Private Sub llb_Kullanicilar_Rapor2_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Kullanicilar_Rapor2_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Kullanicilar_Rapor2_Kullanicilar, True)
	End Sub
	Private Sub llb_Kullanicilar_Rapor2_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Kullanicilar_Rapor2_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Kullanicilar_Rapor2_Kullanicilar, False)
	End Sub
	''' <summary>
	''' Select-all link for the third user report.
	''' </summary>
	Private Sub llb_Kullanicilar_Rapor3_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Kullanicilar_Rapor3_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Kullanicilar_Rapor3_Kullanicilar, True)
	End Sub
	Private Sub llb_Kullanicilar_Rapor3_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Kullanicilar_Rapor3_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Kullanicilar_Rapor3_Kullanicilar, False)
	End Sub
	''' <summary>
	''' Select-all link for the fourth user report.
	''' </summary>
	Private Sub llb_Kullanicilar_Rapor4_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Kullanicilar_Rapor4_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Kullanicilar_Rapor4_Kullanicilar, True)
	End Sub
	Private Sub llb_Kullanicilar_Rapor4_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Kullanicilar_Rapor4_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Kullanicilar_Rapor4_Kullanicilar, False)
	End Sub

	''' <summary>
	''' The Dahililer reports 1 through 3 repeat the pairing. Each report's handlers are the only
	''' code shown that touches its list box.
	''' </summary>
	Private Sub llb_Dahililer_Rapor1_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Dahililer_Rapor1_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Dahililer_Rapor1_Dahililer, True)
	End Sub
	Private Sub llb_Dahililer_Rapor1_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Dahililer_Rapor1_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Dahililer_Rapor1_Dahililer, False)
	End Sub
	''' <summary>
	''' Select-all link for the second Dahililer report.
	''' </summary>
	Private Sub llb_Dahililer_Rapor2_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Dahililer_Rapor2_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Dahililer_Rapor2_Dahililer, True)
	End Sub
	Private Sub llb_Dahililer_Rapor2_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Dahililer_Rapor2_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Dahililer_Rapor2_Dahililer, False)
	End Sub
	''' <summary>
	''' Select-all link for the third Dahililer report.
	''' </summary>
	Private Sub llb_Dahililer_Rapor3_TumunuSec_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Dahililer_Rapor3_TumunuSec.LinkClicked
		CListBox_SelectUnselectAll(clb_Dahililer_Rapor3_Dahililer, True)
	End Sub
	''' <summary>
	''' Clear link for the third Dahililer report, passing False to the shared helper.
	''' </summary>
	Private Sub llb_Dahililer_Rapor3_Temizle_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles llb_Dahililer_Rapor3_Temizle.LinkClicked
		CListBox_SelectUnselectAll(clb_Dahililer_Rapor3_Dahililer, False)
	End Sub
End Class
