' Runs the main form's self-drawn window frame and its menu interactions. The Paint handler
' stretches edge images, stamps corner images and lays out every child panel, so each Resize
' forces a repaint to redo that layout. Mouse handlers on the caption and corner labels move and
' resize the form by the cursor's offset from the stored press point. Tab, icon and menu labels
' pass the clicked label's Tag to PreparePanel or open a context menu below the label. Sub-menu
' header clicks set the shared intMenuIndex, intMenuDirection and blnMenuProc, then start that
' group's timer. Option Strict Off lets the Tag objects convert implicitly.
Option Strict Off
Option Explicit On 
Imports System.Data.SqlClient
Imports System.Math
Imports System.Data.Odbc
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports ADODB
Imports System.Runtime.InteropServices
Imports SolbeLor.mdl_Globals
Imports System.Drawing.Drawing2D

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Temel Size Fonk. "

    ''' <summary>
    ''' Two separate checks run in order: while blnProcess or blnOperatorBillingProcess is set the
    ''' close is cancelled outright, and in cell or grid edit mode the user is asked to confirm,
    ''' with No as the default button. The prompt still appears after the first check has cancelled,
    ''' and answering Yes does not clear that cancellation.
    ''' </summary>
    Private Sub frm_MainForm_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)
        If blnProcess Or blnOperatorBillingProcess Then
            e.Cancel = True
        End If

        If mblnCellEditMode Or mblnGridEditMode Then
            If MessageBox.Show(myDictionary("QuitMessage"), "", MessageBoxButtons.YesNo, _
                                MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then
                'Program kancel edilir
                e.Cancel = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs after the form has closed and releases the six connections oc1 to oc6 in that order.
    ''' </summary>
    Private Sub frm_MainForm_Closed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        DisconnectDB(oc1)
        DisconnectDB(oc2)
        DisconnectDB(oc3)
        DisconnectDB(oc4)
        DisconnectDB(oc5)
        DisconnectDB(oc6)
    End Sub

    ''' <summary>
    ''' Does both the frame drawing and the whole layout pass, because Resize calls Refresh and each
    ''' repaint lands here. Each edge is one pixel column or row of its image stretched between the
    ''' corners. For a form 800 wide with top corners 10 wide, the top strip is drawn at x = 10 with
    ''' width 800 - 10 - 10 = 780, all taken from column 0 of imgTop.
    ''' </summary>
    Private Sub frm_Main_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim j, h As Integer

        j = Me.Width
        h = Me.Height

        'Butun resizerdan sonra cizilecek Window cercevesi
        e.Graphics.DrawImage(imgTop, New Rectangle(imgTopLeft.Width, 0, j - imgTopLeft.Width - imgTopRigth.Width, imgTop.Height), New Rectangle(0, 0, 1, imgTop.Height), GraphicsUnit.Pixel)
        e.Graphics.DrawImage(imgBottom, New Rectangle(imgBottomLeft.Width, h - imgBottom.Height, j - imgBottomLeft.Width - imgBottomRigth.Width, imgBottom.Height), New Rectangle(0, 0, 1, imgBottom.Height), GraphicsUnit.Pixel)
        ' The side edges work the same way vertically: row 0 of imgLeft or imgRigth is stretched
        ' over the height left between the top and bottom corner images.
        e.Graphics.DrawImage(imgLeft, New Rectangle(0, imgTopLeft.Height, imgLeft.Width, h - imgTopLeft.Height - imgBottomLeft.Height), New Rectangle(0, 0, imgLeft.Width, 1), GraphicsUnit.Pixel)
        e.Graphics.DrawImage(imgRigth, New Rectangle(j - imgRigth.Width, imgTopRigth.Height, imgRigth.Width, h - imgTopRigth.Height - imgBottomRigth.Height), New Rectangle(0, 0, imgRigth.Width, 1), GraphicsUnit.Pixel)

        'Butun kosedeki resimlerin cizimi
        e.Graphics.DrawImageUnscaled(imgTopLeft, New Point(0, 0))
        ' Corners are drawn after the edges so they cover the ends of the stretched strips, each
        ' placed by subtracting its own size from the form's width or height.
        e.Graphics.DrawImageUnscaled(imgTopRigth, New Point(j - imgTopRigth.Width, 0))
        e.Graphics.DrawImageUnscaled(imgBottomLeft, New Point(0, h - imgBottomLeft.Height))
        e.Graphics.DrawImageUnscaled(imgBottomRigth, New Point(j - imgBottomRigth.Width, h - imgBottomLeft.Height))


        '***************************************
        'Caption buttons iin RESIZE
        '***************************************
        '{min, max, close} lbl_Caption in gelecegi yer
        lbl_Caption.Width = j - lbl_Caption.Left - cIntBannerHeight

        ' The caption buttons are right-aligned with an 8 px margin and 2 px gaps. With j = 800
        ' and each button 20 wide: close at 772, maximize at 800 - 8 - 20 - 2 - 20 = 750, minimize
        ' at 728. They must be set in this order because each position builds on the widths of the
        ' buttons to its right.
        lbl_WndClose.Left = j - 8 - lbl_WndClose.Width
        lbl_WndMaximizeExSize.Left = j - 8 - lbl_WndClose.Width - 2 - lbl_WndMaximizeExSize.Width
        lbl_WndMinimize.Left = j - 8 - lbl_WndClose.Width - 2 - lbl_WndMaximizeExSize.Width - 2 - lbl_WndMinimize.Width

        '***************************************
        'panel_main RESize
        '***************************************
        pnl_Main.Left = imgLeft.Width
        pnl_Main.Top = imgTop.Height
        ' pnl_Main fills the area inside the frame edges. For an 800 x 600 form with 5 px edges
        ' and 30 px top and bottom images, the result is 790 wide and 540 high.
        pnl_Main.Width = j - imgLeft.Width - imgRigth.Width
        pnl_Main.Height = h - imgTop.Height - imgBottom.Height

        '***************************************
        'Arrangement Panel RESize
        '***************************************
        'planner header
        pnl_SubMenuArea3.Width = pnl_SubMenu.Width - pnl_SubMenuArea3.Left - pic_SubMenuRight.Width

        '***************************************
        'Vertical SPLITTER resize
        '***************************************
        spl_Horizontal.MinExtra = pnl_Main.Height - pnl_Menu.Height - cIntBannerHeight - spl_Horizontal.Height - pnl_SubMenu.Height - pnl_InfoBar.Height - pnl_Tabs.Height - pnl_Head.Height

        '***************************************
        'TAB BAR
        '***************************************
        pic_TabTile.Width = Math.Max(0, j - imgLeft.Width - imgRigth.Width - pic_TabTile.Left - pic_TabEnd.Width)
        ' The end cap sits directly after the tile. The tile width above is clamped at zero, so on
        ' a very narrow form the cap stays at the tile's left edge and does not move further left.
        pic_TabEnd.Left = Math.Max(pic_TabTile.Left, pic_TabTile.Left + pic_TabTile.Width)

        '***************************************
        'pnl_SubMenu (& pnl_InfoBar)
        '***************************************
        pic_SubMenuRight.Left = pnl_SubMenu.Width - pic_SubMenuRight.Width

        '***************************************
        'pnl_Head
        '***************************************
        If pnl_Head.Width > pic_HeadLeft.Width + pic_HeadRight.Width Then
            'Buyuk boy resim
            pic_HeadMid.Width = pnl_Head.Width - (pic_HeadLeft.Width + pic_HeadRight.Width)
        Else
            'Kucuk boy resim ile kapatilmak istenen alan
            pic_HeadMid.Width = 0
        End If

        '***************************************
        'pnl_Icons+hScroll
        '***************************************
        CalculateScrollObjectPositions()

        'paneller resize edildiginde eskiden sag tarafta kalan icon paneli 
        'goruntu disinda kalmis olabilecegi icin pozisyonu kontrol edilip duzeltiliyor 
        CheckScrollLimits(pnl_Icons.Top)
    End Sub

    ''' <summary>
    ''' Refresh invalidates the form and repaints it at once, so the layout in the Paint handler is
    ''' applied for the new size during this event rather than on a later paint.
    ''' </summary>
    Private Sub frm_Main_Resize(ByVal sender As Object, ByVal e As System.EventArgs)
        'Window'un genisligini veren focus is hocadan cozuldu
        pic_BannerLogo.Focus()
        Me.Refresh()
    End Sub

#End Region

#Region " Window Caption lbl_ Fonk. "

    ''' <summary>
    ''' Does the same toggle as the maximize button: it flips blnFullScreen and passes the new state
    ''' to WndFullScreen.
    ''' </summary>
    Private Sub lbl_Caption_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_Caption.DoubleClick

        blnFullScreen = Not (blnFullScreen)

        If blnFullScreen = True Then
            'size programi ekranin boyutunda olacak
            WndFullScreen(True)
        Else
            'size programi eski boyutuna dondurulecek
            WndFullScreen(False)
        End If
    End Sub
    ''' <summary>
    ''' Stores the press point in label coordinates. The MouseMove handler measures how far the
    ''' cursor has moved from it. This is skipped in full screen, so the drag stays inactive there.
    ''' </summary>
    Private Sub lbl_Caption_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Caption.MouseDown
        If blnFullScreen = False And e.Button = Windows.Forms.MouseButtons.Left Then
            intMousePositionX = e.X
            intMousePositionY = e.Y
        End If
    End Sub
    ''' <summary>
    ''' e.X and e.Y are relative to the label, which moves along with the form, so adding their
    ''' difference from the stored press point keeps the grabbed spot under the cursor. With a grab
    ''' at (30,5) and a move reported at (40,7), the form moves 10 right and 2 down.
    ''' </summary>
    Private Sub lbl_Caption_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Caption.MouseMove
        If blnFullScreen = False And e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Location = New Point(Me.Location.X + e.X - intMousePositionX, Me.Location.Y + _
                                                                            e.Y - intMousePositionY)
        End If
    End Sub

#End Region

#Region " Lower Right Corncentend Me.Size lbl_ fonk."

    ''' <summary>
    ''' Uses the same intMousePositionX/Y fields as the caption drag. Only one drag can run at a
    ''' time, so the shared fields do not conflict.
    ''' </summary>
    Private Sub lbl_Corner_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Corner.MouseDown
        If blnFullScreen = False And e.Button = Windows.Forms.MouseButtons.Left Then
            intMousePositionX = e.X
            intMousePositionY = e.Y
        End If
    End Sub
    ''' <summary>
    ''' Grows or shrinks the form by the cursor's offset from the press point. With a press at (4,4)
    ''' and a move at (14,9), width increases by 10 and height by 5. Each Size change raises Resize,
    ''' which repaints and relayouts.
    ''' </summary>
    Private Sub lbl_Corner_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Corner.MouseMove
        If blnFullScreen = False And e.Button = Windows.Forms.MouseButtons.Left Then
            Me.Size = New Size(Me.Size.Width + e.X - intMousePositionX, Me.Size.Height + _
                                                                        e.Y - intMousePositionY)
        End If
    End Sub

#End Region

#Region " Window Close, Minimize, Maximize & ExSize lbl_ fonk. "

    ''' <summary>
    ''' A click is ignored outright while a background process flag is set. Otherwise Close goes on
    ''' to the Closing handler's edit-mode prompt.
    ''' </summary>
    Private Sub lbl_WndClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_WndClose.Click
        If blnProcess Or blnOperatorBillingProcess Then
            Exit Sub
        End If

        Me.Close()
    End Sub
    ''' <summary>
    ''' The button labels swap between highlight and normal images on enter and leave.
    ''' </summary>
    Private Sub lbl_WndClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_WndClose.MouseEnter
        CType(sender, Label).Image = imgCloseHighlight
    End Sub
    Private Sub lbl_WndClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_WndClose.MouseLeave
        CType(sender, Label).Image = imgCloseNormal
    End Sub

    Private Sub lbl_WndMaximizeExSize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_WndMaximizeExSize.Click
        blnFullScreen = Not (blnFullScreen)

        If blnFullScreen = True Then
            'size programi ekranin boyutunda olacak
            WndFullScreen(True)
        Else
            'size programi eski boyutuna dondurulecek
            WndFullScreen(False)
        End If
    End Sub
    ''' <summary>
    ''' The hover image depends on blnFullScreen, so the button shows restore art in full screen and
    ''' maximize art otherwise. The click handler does not swap the image, so the new art appears
    ''' only on the next enter or leave.
    ''' </summary>
    Private Sub lbl_WndMaximizeExSize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_WndMaximizeExSize.MouseEnter
        If blnFullScreen = True Then
            CType(sender, Label).Image = imgExSizeHighlight
        Else
            CType(sender, Label).Image = imgMaximizeHighlight
        End If
    End Sub
    Private Sub lbl_WndMaximizeExSize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_WndMaximizeExSize.MouseLeave
        If blnFullScreen = True Then
            CType(sender, Label).Image = imgExSizeNormal
        Else
            CType(sender, Label).Image = imgMaximizeNormal
        End If
    End Sub

    ''' <summary>
    ''' Minimizing is done through WindowState directly. Unlike close, it is not blocked by the
    ''' process flags.
    ''' </summary>
    Private Sub lbl_WndMinimize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_WndMinimize.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub lbl_WndMinimize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_WndMinimize.MouseEnter
        CType(sender, Label).Image = imgMinimizeHighlight
    End Sub
    Private Sub lbl_WndMinimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_WndMinimize.MouseLeave
        CType(sender, Label).Image = imgMinimizeNormal
    End Sub

#End Region

#Region " pnl_Tabs lbl_ fonk. "

    'Ust Taraftaki Tabslardan birine tiklanmasi olayi.
    Private Sub lbl_TM_Genel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_TM_Genel.Click
        ' Every tab handler follows the same steps: it does nothing while blnProcess is set,
        ' clears all tab highlights, highlights the clicked label with its own image, and opens
        ' the panel named by the label's Tag.
        If blnProcess Then Exit Sub

        UnselectAllTabs()
        'buyuk resmi cagir
        CType(sender, Label).Image = imgTab01Highlight
        'Haritada gerceken buton arkasina o paneli cagir 
        PreparePanel(CType(sender, Label).Tag)
    End Sub
    Private Sub lbl_TM_Departmanlar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_TM_Departmanlar.Click
        If blnProcess Then Exit Sub

        UnselectAllTabs()
        'buyuk resmi cagir
        CType(sender, Label).Image = imgTab02Highlight
        'Haritada gerceken buton arkasina o paneli cagir 
        PreparePanel(CType(sender, Label).Tag)
    End Sub
    Private Sub lbl_TM_Kullanicilar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_TM_Kullanicilar.Click
        If blnProcess Then Exit Sub

        UnselectAllTabs()
        'buyuk resmi cagir
        CType(sender, Label).Image = imgTab03Highlight
        'Haritada gerceken buton arkasina o paneli cagir 
        PreparePanel(CType(sender, Label).Tag)
    End Sub
    Private Sub lbl_TM_Dahililer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_TM_Dahililer.Click
        If blnProcess Then Exit Sub

        UnselectAllTabs()
        'buyuk resmi cagir
        CType(sender, Label).Image = imgTab04Highlight
        'Haritada gerceken buton arkasina o paneli cagir 
        PreparePanel(CType(sender, Label).Tag)
    End Sub
    Private Sub lbl_TM_KullaniciKodlari_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_TM_KullaniciKodlari.Click
        If blnProcess Then Exit Sub

        ' The highlight image number does not follow tab order: this tab uses imgTab09Highlight,
        ' while Hatlar further down uses imgTab05Highlight.
        UnselectAllTabs()
        'buyuk resmi cagir
        CType(sender, Label).Image = imgTab09Highlight
        'Haritada gerceken buton arkasina o paneli cagir 
        PreparePanel(CType(sender, Label).Tag)
    End Sub
    Private Sub lbl_TM_Hatlar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_TM_Hatlar.Click
        If blnProcess Then Exit Sub

        UnselectAllTabs()
        'buyuk resmi cagir
        CType(sender, Label).Image = imgTab05Highlight
        'Haritada gerceken buton arkasina o paneli cagir 
        PreparePanel(CType(sender, Label).Tag)
    End Sub
    Private Sub lbl_TM_Rehber_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_TM_Rehber.Click
        If blnProcess Then Exit Sub

        UnselectAllTabs()
        'buyuk resmi cagir
        CType(sender, Label).Image = imgTab06Highlight
        'Haritada gerceken buton arkasina o paneli cagir 
        PreparePanel(CType(sender, Label).Tag)
    End Sub
    Private Sub lbl_TM_Telekomlar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_TM_Telekomlar.Click
        If blnProcess Then Exit Sub

        UnselectAllTabs()
        'buyuk resmi cagir
        CType(sender, Label).Image = imgTab07Highlight
        'Haritada gerceken buton arkasina o paneli cagir 
        PreparePanel(CType(sender, Label).Tag)
    End Sub

    Private Sub lbl_TM_OperatorSecici_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_TM_OperatorSecici.Click
        If blnProcess Then Exit Sub

        UnselectAllTabs()
        'buyuk resmi cagir
        CType(sender, Label).Image = imgTab08Highlight
        'Haritada gerceken buton arkasina o paneli cagir 
        PreparePanel(CType(sender, Label).Tag)

    End Sub
#End Region

#Region " pnl_Menu lbl_ fonk. "

    'Ust Menu'deki butonlarin boyalanma olayi
    Private Sub lbl_MM_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_MM_File.MouseEnter, lbl_MM_Definitions.MouseEnter, lbl_MM_Calls.MouseEnter, lbl_MM_Tools.MouseEnter, lbl_MM_View.MouseEnter, lbl_MM_Options.MouseEnter, lbl_MM_Help.MouseEnter
        ' Shared by all seven top menu labels, which is why the label is taken from sender rather
        ' than named.
        CType(sender, Label).BackColor = clrMenuHoverColor
    End Sub

    Private Sub lbl_MM_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_MM_File.MouseLeave, lbl_MM_Definitions.MouseLeave, lbl_MM_Calls.MouseLeave, lbl_MM_Tools.MouseLeave, lbl_MM_View.MouseLeave, lbl_MM_Options.MouseLeave, lbl_MM_Help.MouseLeave
        ' Restoring to pnl_Menu's colour, rather than a fixed colour, keeps the label matched to
        ' its panel if the panel colour changes.
        CType(sender, Label).BackColor = pnl_Menu.BackColor
    End Sub

    'Ust menu da bulunan item'in click olayi
    Private Sub lbl_MM_File_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_MM_File.Click
        ' Opens the drop-down at the label's bottom-left corner in pnl_Menu coordinates. A label
        ' at Left 60, Top 2, Height 20 gives (60,22). The six handlers below differ only in which
        ' context menu they show.
        ctm_SM_File.Show(pnl_Menu, New Point(CType(sender, Label).Left, CType(sender, Label).Top + CType(sender, Label).Height))
    End Sub
    Private Sub lbl_MM_Definitions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_MM_Definitions.Click
        ctm_SM_Definitions.Show(pnl_Menu, New Point(CType(sender, Label).Left, CType(sender, Label).Top + CType(sender, Label).Height))
    End Sub
    Private Sub lbl_MM_Calls_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_MM_Calls.Click
        ctm_SM_Calls.Show(pnl_Menu, New Point(CType(sender, Label).Left, CType(sender, Label).Top + CType(sender, Label).Height))
    End Sub
    Private Sub lbl_MM_Tools_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_MM_Tools.Click
        ctm_SM_Tools.Show(pnl_Menu, New Point(CType(sender, Label).Left, CType(sender, Label).Top + CType(sender, Label).Height))
    End Sub
    Private Sub lbl_MM_View_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_MM_View.Click
        ctm_SM_View.Show(pnl_Menu, New Point(CType(sender, Label).Left, CType(sender, Label).Top + CType(sender, Label).Height))
    End Sub
    Private Sub lbl_MM_Help_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_MM_Help.Click
        ctm_SM_Help.Show(pnl_Menu, New Point(CType(sender, Label).Left, CType(sender, Label).Top + CType(sender, Label).Height))
    End Sub
    Private Sub lbl_MM_Options_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_MM_Options.Click
        ctm_SM_Options.Show(pnl_Menu, New Point(CType(sender, Label).Left, CType(sender, Label).Top + CType(sender, Label).Height))
    End Sub

#End Region

#Region " pnl_Icons lbl_LeftMenu fonk. "

    ''' <summary>
    ''' Unlike the tab handlers, this does not change the tab highlight; it only opens the panel
    ''' whose name is in the clicked icon label's Tag. It is ignored while blnProcess is set.
    ''' </summary>
    Private Sub lbl_LeftMenu_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If blnProcess Then Exit Sub

        PreparePanel(CType(sender, Label).Tag)
    End Sub

#End Region

#Region " pnl_SubMenu lbl_Genel_SM_ fonk. "

    ''' <summary>
    ''' blnMenuProc is set here and by every other group's click handler, so while any slide runs,
    ''' clicks in all groups are ignored until the flag is cleared. The Tag must hold a number; Int
    ''' truncates it to the index. The first If keeps the sign of the previous direction, but the
    ''' Opened test below resets the sign, so the final step depends only on Opened. With MenuHeight
    ''' 120 and intSlideFrames 8, the step is -15 when open and +15 when closed.
    ''' </summary>
    Private Sub lbl_Genel_SM_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not blnMenuProc Then
            'Click olayinin gerceklestigi objenin index'ini belirliyor
            intMenuIndex = Int(CType(sender, Label).Tag)

            If intMenuDirection >= 0 Then
                intMenuDirection = CType(colSlideMenu_Genel(intMenuIndex), clsSlideMenu).MenuHeight / intSlideFrames
            Else
                intMenuDirection = -CType(colSlideMenu_Genel(intMenuIndex), clsSlideMenu).MenuHeight / intSlideFrames
            End If

            'Eger paneller acikken tiklanirsa
            If CType(colSlideMenu_Genel(intMenuIndex), clsSlideMenu).Opened Then
                intMenuDirection = -System.Math.Abs(intMenuDirection)
            Else
                'Eger paneller kapaliysa
                intMenuDirection = System.Math.Abs(intMenuDirection)
                ' A closed panel starts at height 1 so the opening slide grows it from almost
                ' nothing, whatever height it was left at.
                CType(colSlideMenu_Genel(intMenuIndex), clsSlideMenu).panel.Height = 1
            End If

            blnMenuProc = True
            ' The timer is started only after the direction, index and flag are all set, so its
            ' first tick finds them ready.
            tmr_MenuOpenClose_Genel.Start()
        End If
    End Sub

    Private Sub lbl_Genel_SM_Top_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_SM_Top.MouseDown
        'Eger top label uzerinde sol taraftaki bolgeye basilmissa context menu cagir sutunu ile islem yap 
        If e.X < 20 Then
            Dim i As Integer

            ' The slide menus are indexed from 1 and the context menu items from 0, so item i - 1
            ' mirrors slide menu i. The context menu needs at least as many items as the
            ' collection.
            For i = 1 To colSlideMenu_Genel.Count
                ctm_Genel_Rapor.MenuItems(i - 1).Checked = CType(colSlideMenu_Genel(i), clsSlideMenu).Opened
            Next
            ' The negative x offset places the popup to the left of the header label, with its top
            ' aligned to the label.
            ctm_Genel_Rapor.Show(sender, New Point(-189, 0))

        End If
    End Sub

    ''' <summary>
    ''' Shows a hand cursor over the same leftmost 20 px that the MouseDown handler treats as the
    ''' context-menu zone, so the cursor marks where a press opens the menu.
    ''' </summary>
    Private Sub lbl_Genel_SM_Top_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Genel_SM_Top.MouseMove
        If e.X < 20 Then
            CType(sender, Label).Cursor = System.Windows.Forms.Cursors.Hand
        Else
            CType(sender, Label).Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub

#End Region

#Region " pnl_SubMenu lbl_Departmanlar_SM_ fonk. "

    ''' <summary>
    ''' Same slide logic as the Genel group, using colSlideMenu_Departmanlar and this group's own
    ''' timer. It shares intMenuIndex, intMenuDirection and blnMenuProc with the other groups.
    ''' </summary>
    Private Sub lbl_Departmanlar_SM_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not blnMenuProc Then
            'Click olayinin gerceklestigi objenin index'ini belirliyor
            intMenuIndex = Int(CType(sender, Label).Tag)

            If intMenuDirection >= 0 Then
                intMenuDirection = CType(colSlideMenu_Departmanlar(intMenuIndex), clsSlideMenu).MenuHeight / intSlideFrames
            Else
                intMenuDirection = -CType(colSlideMenu_Departmanlar(intMenuIndex), clsSlideMenu).MenuHeight / intSlideFrames
            End If

            'Eger paneller acikken tiklanirsa
            If CType(colSlideMenu_Departmanlar(intMenuIndex), clsSlideMenu).Opened Then
                intMenuDirection = -System.Math.Abs(intMenuDirection)
            Else
                'Eger paneller kapaliysa
                intMenuDirection = System.Math.Abs(intMenuDirection)
                CType(colSlideMenu_Departmanlar(intMenuIndex), clsSlideMenu).panel.Height = 1
            End If

            blnMenuProc = True
            tmr_MenuOpenClose_Departmanlar.Start()
        End If
    End Sub

    ''' <summary>
    ''' Ticks each Departmanlar context menu item to match whether its slide menu is open, then
    ''' shows the menu; the offset is the same -189 as Genel.
    ''' </summary>
    Private Sub lbl_Departmanlar_SM_Top_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Departmanlar_SM_Top.MouseDown
        'Eger top label uzerinde sol taraftaki bolgeye basilmissa context menu cagir sutunu ile islem yap 
        If e.X < 20 Then
            Dim i As Integer

            For i = 1 To colSlideMenu_Departmanlar.Count
                ctm_Departmanlar_Rapor.MenuItems(i - 1).Checked = CType(colSlideMenu_Departmanlar(i), clsSlideMenu).Opened
            Next
            ctm_Departmanlar_Rapor.Show(sender, New Point(-189, 0))
        End If
    End Sub

    ''' <summary>
    ''' Gives the same 20 px hand-cursor hint as the Genel header.
    ''' </summary>
    Private Sub lbl_Departmanlar_SM_Top_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Departmanlar_SM_Top.MouseMove
        If e.X < 20 Then
            CType(sender, Label).Cursor = System.Windows.Forms.Cursors.Hand
        Else
            CType(sender, Label).Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub

#End Region

#Region " pnl_SubMenu lbl_Kullanicilar_SM_ fonk. "

    ''' <summary>
    ''' Same slide logic as the Genel group, applied to colSlideMenu_Kullanicilar and
    ''' tmr_MenuOpenClose_Kullanicilar.
    ''' </summary>
    Private Sub lbl_Kullanicilar_SM_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not blnMenuProc Then
            'Click olayinin gerceklestigi objenin index'ini belirliyor
            intMenuIndex = Int(CType(sender, Label).Tag)

            If intMenuDirection >= 0 Then
                intMenuDirection = CType(colSlideMenu_Kullanicilar(intMenuIndex), clsSlideMenu).MenuHeight / intSlideFrames
            Else
                intMenuDirection = -CType(colSlideMenu_Kullanicilar(intMenuIndex), clsSlideMenu).MenuHeight / intSlideFrames
            End If

            'Eger paneller acikken tiklanirsa
            If CType(colSlideMenu_Kullanicilar(intMenuIndex), clsSlideMenu).Opened Then
                intMenuDirection = -System.Math.Abs(intMenuDirection)
            Else
                'Eger paneller kapaliysa
                intMenuDirection = System.Math.Abs(intMenuDirection)
                CType(colSlideMenu_Kullanicilar(intMenuIndex), clsSlideMenu).panel.Height = 1
            End If

            blnMenuProc = True
            tmr_MenuOpenClose_Kullanicilar.Start()
        End If
    End Sub

    ''' <summary>
    ''' Syncs the check marks from 1-based slide menus to 0-based menu items before showing the
    ''' menu.
    ''' </summary>
    Private Sub lbl_Kullanicilar_SM_Top_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Kullanicilar_SM_Top.MouseDown
        'Eger top label uzerinde sol taraftaki bolgeye basilmissa context menu cagir sutunu ile islem yap 
        If e.X < 20 Then
            Dim i As Integer
            For i = 1 To colSlideMenu_Kullanicilar.Count
                ctm_Kullanicilar_Rapor.MenuItems(i - 1).Checked = CType(colSlideMenu_Kullanicilar(i), clsSlideMenu).Opened
            Next
            ' This group, like the two below it, uses a -170 offset instead of -189, so its popup
            ' opens 19 px less far to the left.
            ctm_Kullanicilar_Rapor.Show(sender, New Point(-170, 0))
        End If
    End Sub

    ''' <summary>
    ''' Hand cursor over the leftmost 20 px that opens the context menu.
    ''' </summary>
    Private Sub lbl_Kullanicilar_SM_Top_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Kullanicilar_SM_Top.MouseMove
        If e.X < 20 Then
            CType(sender, Label).Cursor = System.Windows.Forms.Cursors.Hand
        Else
            CType(sender, Label).Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub

#End Region

#Region " pnl_SubMenu lbl_Dahililer_SM_ fonk. "

    ''' <summary>
    ''' Same slide logic as the Genel group for colSlideMenu_Dahililer; its timer is
    ''' tmr_MenuOpenClose_Dahililer.
    ''' </summary>
    Private Sub lbl_Dahililer_SM_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not blnMenuProc Then
            'Click olayinin gerceklestigi objenin index'ini belirliyor
            intMenuIndex = Int(CType(sender, Label).Tag)

            If intMenuDirection >= 0 Then
                intMenuDirection = CType(colSlideMenu_Dahililer(intMenuIndex), clsSlideMenu).MenuHeight / intSlideFrames
            Else
                intMenuDirection = -CType(colSlideMenu_Dahililer(intMenuIndex), clsSlideMenu).MenuHeight / intSlideFrames
            End If

            'Eger paneller acikken tiklanirsa
            If CType(colSlideMenu_Dahililer(intMenuIndex), clsSlideMenu).Opened Then
                intMenuDirection = -System.Math.Abs(intMenuDirection)
            Else
                'Eger paneller kapaliysa
                intMenuDirection = System.Math.Abs(intMenuDirection)
                CType(colSlideMenu_Dahililer(intMenuIndex), clsSlideMenu).panel.Height = 1
            End If

            blnMenuProc = True
            tmr_MenuOpenClose_Dahililer.Start()
        End If
    End Sub

    ''' <summary>
    ''' Ticks each context menu item to match whether its Dahililer slide menu is open, then shows
    ''' the menu 170 px to the left.
    ''' </summary>
    Private Sub lbl_Dahililer_SM_Top_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Dahililer_SM_Top.MouseDown
        'Eger top label uzerinde sol taraftaki bolgeye basilmissa context menu cagir sutunu ile islem yap 
        If e.X < 20 Then
            Dim i As Integer
            For i = 1 To colSlideMenu_Dahililer.Count
                ctm_Dahililer_Rapor.MenuItems(i - 1).Checked = CType(colSlideMenu_Dahililer(i), clsSlideMenu).Opened
            Next
            ctm_Dahililer_Rapor.Show(sender, New Point(-170, 0))
        End If
    End Sub

    ''' <summary>
    ''' Same 20 px cursor hint as the other headers.
    ''' </summary>
    Private Sub lbl_Dahililer_SM_Top_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_Dahililer_SM_Top.MouseMove
        If e.X < 20 Then
            CType(sender, Label).Cursor = System.Windows.Forms.Cursors.Hand
        Else
            CType(sender, Label).Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub

#End Region

#Region " pnl_SubMenu lbl_KullaniciKodlari_SM_ fonk. "

    ''' <summary>
    ''' Same slide logic as the Genel group for colSlideMenu_KullaniciKodlari. It is blocked by
    ''' blnMenuProc whenever a slide in any group is still marked running.
    ''' </summary>
    Private Sub lbl_KullaniciKodlari_SM_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If Not blnMenuProc Then
            'Click olayinin gerceklestigi objenin index'ini belirliyor
            intMenuIndex = Int(CType(sender, Label).Tag)

            If intMenuDirection >= 0 Then
                intMenuDirection = CType(colSlideMenu_KullaniciKodlari(intMenuIndex), clsSlideMenu).MenuHeight / intSlideFrames
            Else
                intMenuDirection = -CType(colSlideMenu_KullaniciKodlari(intMenuIndex), clsSlideMenu).MenuHeight / intSlideFrames
            End If

            'Eger paneller acikken tiklanirsa
            If CType(colSlideMenu_KullaniciKodlari(intMenuIndex), clsSlideMenu).Opened Then
                intMenuDirection = -System.Math.Abs(intMenuDirection)
            Else
                'Eger paneller kapaliysa
                intMenuDirection = System.Math.Abs(intMenuDirection)
                CType(colSlideMenu_KullaniciKodlari(intMenuIndex), clsSlideMenu).panel.Height = 1
            End If

            blnMenuProc = True
            tmr_MenuOpenClose_KullaniciKodlari.Start()
        End If
    End Sub

    ''' <summary>
    ''' Syncs the check marks with the KullaniciKodlari slide menus' open state, then shows the menu
    ''' at -170.
    ''' </summary>
    Private Sub lbl_KullaniciKodlari_SM_Top_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_KullaniciKodlari_SM_Top.MouseDown
        'Eger top label uzerinde sol taraftaki bolgeye basilmissa context menu cagir sutunu ile islem yap 
        If e.X < 20 Then
            Dim i As Integer
            For i = 1 To colSlideMenu_KullaniciKodlari.Count
                ctm_KullaniciKodlari_Rapor.MenuItems(i - 1).Checked = CType(colSlideMenu_KullaniciKodlari(i), clsSlideMenu).Opened
            Next
            ctm_KullaniciKodlari_Rapor.Show(sender, New Point(-170, 0))
        End If
    End Sub

    ''' <summary>
    ''' Hand cursor in the leftmost 20 px, matching the MouseDown hit zone.
    ''' </summary>
    Private Sub lbl_KullaniciKodlari_SM_Top_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_KullaniciKodlari_SM_Top.MouseMove
        If e.X < 20 Then
            CType(sender, Label).Cursor = System.Windows.Forms.Cursors.Hand
        Else
            CType(sender, Label).Cursor = System.Windows.Forms.Cursors.Default
        End If
    End Sub

#End Region
End Class
