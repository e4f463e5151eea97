Option Strict Off
Option Explicit On
Imports System.Security.Cryptography
Imports SolbeLor.clsQuery
Imports System.Drawing.Drawing2D



Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " lcl_ Declarations "

    '***********
    '* CONST'S *
    '***********
    Private Const cIntBannerHeight As Integer = 70
    ''' <summary>
    ''' cTabWidth is a compile-time Integer constant, so the value 848 is written into every place
    ''' that reads it. Changing it needs a rebuild and cannot happen at run time, and every instance
    ''' of the form sees the same number.
    ''' </summary>
    Private Const cTabWidth As Integer = 848
    ''' <summary>
    ''' Holds 32 uppercase letters: the 26 Latin letters, with Ç, Ğ, İ, Ö, Ş and Ü placed straight
    ''' after C, G, I, O, S and U. A letter's position in the string is its rank in that order.
    ''' IndexOf gives 0 for "A", 3 for "Ç" and 31 for "Z", while the one-based InStr and Mid give 1,
    ''' 4 and 32. Plain ordinal comparison would put Ç (U+00C7) after Z (U+005A). "I" and "İ" are
    ''' separate entries, and uppercasing "i" gives "İ" under a Turkish culture but "I" under the
    ''' invariant culture, so a lookup depends on the culture that did the uppercasing.
    ''' </summary>
    Private Const cLetterIndex As String = "ABCÇDEFGĞHIİJKLMNOÖPQRSŞTUÜVWXYZ"
    ''' <summary>
    ''' Six tab-separated fields, the row layout a flex grid's AddItem takes: two empty cells, a
    ''' time span from 00:00 to 23:59 covering the whole day, then two zeros. Adding or dropping a
    ''' vbTab shifts every later value into the next or previous column.
    ''' </summary>
    Private Const mcnstEmptyPrefixRow As String = vbTab & vbTab & "00:00" & vbTab & "23:59" & vbTab & "0" & vbTab & "0"


    '***********
    '* GRAPHICS *
    '***********
    Private imgTopLeft As Image
    ''' <summary>
    ''' Eight border images named by position: four corners (TopLeft, TopRigth, BottomLeft,
    ''' BottomRigth) and four edges (Top, Bottom, Left, Rigth). Like every Image field here, each
    ''' stays Nothing until assigned, and Graphics.DrawImage throws ArgumentNullException on a
    ''' Nothing image. Image implements IDisposable and holds GDI+ resources, so an image that is
    ''' replaced without Dispose keeps them until the garbage collector finalizes it.
    ''' </summary>
    Private imgTopRigth As Image
    Private imgBottomLeft As Image
    Private imgBottomRigth As Image
    Private imgTop As Image
    Private imgBottom As Image
    Private imgLeft As Image
    Private imgRigth As Image
    ''' <summary>
    ''' There are four caption-button image pairs (Close, ExSize, Maximize, Minimize), each with a
    ''' Normal and a Highlight field, but only three window-button labels. The Maximize and ExSize
    ''' pairs both match by name the single lbl_WndMaximizeExSize, so that one label has two
    ''' possible image pairs.
    ''' </summary>
    Private imgCloseNormal As Image
    Private imgExSizeNormal As Image
    Private imgMaximizeNormal As Image
    Private imgMinimizeNormal As Image
    Private imgCloseHighlight As Image
    Private imgExSizeHighlight As Image
    Private imgMaximizeHighlight As Image
    Private imgMinimizeHighlight As Image
    ''' <summary>
    ''' There are nine numbered tab images, each with a normal and a highlight state. Nine lbl_TM_
    ''' labels and nine lbl_LM_ labels are declared, so another tab needs a label in each set plus a
    ''' new image pair.
    ''' </summary>
    Private imgTab01Normal As Image
    Private imgTab02Normal As Image
    Private imgTab03Normal As Image
    Private imgTab04Normal As Image
    Private imgTab05Normal As Image
    Private imgTab06Normal As Image
    Private imgTab07Normal As Image
    Private imgTab08Normal As Image
    Private imgTab09Normal As Image
    ''' <summary>
    ''' The Highlight images pair with the Normal images by their two-digit number, so
    ''' imgTab03Highlight goes with imgTab03Normal. The zero padding keeps the names in numeric
    ''' order from 01 to 09 when sorted as text.
    ''' </summary>
    Private imgTab01Highlight As Image
    Private imgTab02Highlight As Image
    Private imgTab03Highlight As Image
    Private imgTab04Highlight As Image
    Private imgTab05Highlight As Image
    Private imgTab06Highlight As Image
    Private imgTab07Highlight As Image
    Private imgTab08Highlight As Image
    Private imgTab09Highlight As Image
    ''' <summary>
    ''' imgTabTile and imgTabEnd match pic_TabTile and pic_TabEnd by name. Assigning an Image to a
    ''' PictureBox stores a reference and does not copy the image, so one Image shown by several
    ''' controls is shared, and disposing it affects every control that displays it.
    ''' </summary>
    Private imgTabTile As Image
    Private imgTabEnd As Image
    ''' <summary>
    ''' Four Ok groups (Alt, Ust, Yukari, Asagi), each with a 1 and a 2 image, make eight fields.
    ''' All start as Nothing, and each 1/2 pair is matched only by its shared prefix.
    ''' </summary>
    Private imgOkAlt1 As Image
    Private imgOkAlt2 As Image
    Private imgOkUst1 As Image
    Private imgOkUst2 As Image
    Private imgOkYukari1 As Image
    Private imgOkYukari2 As Image
    Private imgOkAsagi1 As Image
    Private imgOkAsagi2 As Image
    ''' <summary>
    ''' The banner image and the two logo variants are separate fields. Showing the normal or the
    ''' Demo logo is a choice of which field to draw, and all three start as Nothing until loaded.
    ''' </summary>
    Private imgBanner As Image
    Private imgBannerLogo As Image
    Private imgBannerLogoDemo As Image

    '**********
    '* ITEMS *
    '**********
    Private mItem As TypeItem

    '**************
    '* LCL_FLAGS *
    '*************
    Private mblnOperatorEditMode As Boolean
    ''' <summary>
    ''' Like mblnOperatorEditMode above and pblnInitialized below, these start as False, the default
    ''' for Boolean fields. Anything that reads them before code sets them sees every mode as off
    ''' and the form as not initialized.
    ''' </summary>
    Private mblnCellEditMode As Boolean
    ''' <summary>
    ''' The three edit-mode flags are independent Booleans. Nothing in their declarations stops two
    ''' or all three from being True at the same time, so any exclusivity between the modes depends
    ''' on the code that sets them.
    ''' </summary>
    Private mblnGridEditMode As Boolean
    Private pblnInitialized As Boolean

    '********************
    '* LCL_DICTIONARIES *
    '********************
    Private strPrefixSort As String

#End Region

#Region " lcl_Collections "

    '**************
    '* COLLECTIONS *
    '**************
    Private colLeftMenu As Collection
    ''' <summary>
    ''' These and colLeftMenu are Microsoft.VisualBasic.Collection objects. Their Item indexes start
    ''' at 1, so index 0 throws, and each stays Nothing until created with New. The six slide-menu
    ''' collections line up by suffix with the six pnl_*_SlideMenu panels and the six
    ''' tmr_MenuOpenClose_ timers.
    ''' </summary>
    Private colSlideMenu_Genel As Collection
    ''' <summary>
    ''' Add with a key that is already present throws ArgumentException. Collection keys compare
    ''' without regard to case, so "Genel" and "GENEL" collide. Remove shifts every later item down
    ''' one index, so a loop that removes by rising index skips the item after each removal, while a
    ''' loop from Count down to 1 does not.
    ''' </summary>
    Private colSlideMenu_Departmanlar As Collection
    Private colSlideMenu_Kullanicilar As Collection
    Private colSlideMenu_Dahililer As Collection
    Private colSlideMenu_Hatlar As Collection
    Private colSlideMenu_KullaniciKodlari As Collection

#End Region

#Region " cMenuVariables "

    '************************
    '* MENU RELATED VARIABLES *
    '*************************
    Private intMousePositionX As Integer
    ''' <summary>
    ''' The mouse and window geometry fields are plain Integers that start at 0. Screen coordinates
    ''' are negative on monitors to the left of or above the primary one, so 0 in intWindowLeft or
    ''' intWindowTop is a real position and does not mean "not yet stored".
    ''' </summary>
    Private intMousePositionY As Integer
    Private intWindowWidth As Integer
    Private intWindowHeight As Integer
    Private intWindowLeft As Integer
    Private intWindowTop As Integer
    ''' <summary>
    ''' These are two step/limit pairs matched by the 2 suffix: intScrollStep goes with
    ''' intScrollLimit, and intScrollStep2 with intScrollLimit2. All four start at 0, and since they
    ''' are fields they keep their values between calls and timer ticks.
    ''' </summary>
    Private intScrollStep As Integer
    Private intScrollStep2 As Integer
    Private intScrollLimit As Integer
    Private intScrollLimit2 As Integer
    ''' <summary>
    ''' Starts at 0. intMenuIndex further down is a separate field that also starts at 0, and
    ''' setting one leaves the other unchanged, so code that compares or copies between them sees
    ''' both as 0 until it assigns them.
    ''' </summary>
    Private intSelectedMenuIndex As Integer
    ''' <summary>
    ''' Both start as False. They are independent, so full-screen and tab-view can each be on or off
    ''' regardless of the other.
    ''' </summary>
    Private blnFullScreen As Boolean
    Private blnTabView As Boolean
    ''' <summary>
    ''' Color is a structure. Until assigned, each of these holds Color.Empty, whose ARGB parts are
    ''' all 0 and which IsEmpty reports. That is not the same value as Color.Black, and setting a
    ''' control's BackColor to it restores the default rather than painting black.
    ''' </summary>
    Private clrMenuHoverColor As System.Drawing.Color
    Private clrTabHoverColor As System.Drawing.Color
    Private clrTabNormalColor As System.Drawing.Color
    Private clrRadioHoverColor As System.Drawing.Color
    Private clrRadioNormalColor As System.Drawing.Color
    ''' <summary>
    ''' blnMenuProc starts False, and intMenuIndex, intMenuDirection and intSlideFrames start at 0,
    ''' so intMenuDirection is neither positive nor negative before it is set. As fields they keep
    ''' their values from one timer Tick to the next, where locals would start fresh on each call.
    ''' </summary>
    Private blnMenuProc As Boolean
    Private intMenuIndex As Integer
    Private intMenuDirection As Integer
    Private intSlideFrames As Integer
    ''' <summary>
    ''' These two are not WithEvents. A Handles clause cannot bind to them, so their events have to
    ''' be wired with AddHandler, and unwired with RemoveHandler before they are replaced.
    ''' </summary>
    Private lblInfoScroll As Label
    Private pnlInfoArea As Panel

    '************************
    '* Rehber Aramasý Deðiþkenleri *
    '*************************
    Private intRehberSearchType As Integer
    ''' <summary>
    ''' String fields start as Nothing. Instance members such as .Length or .Trim throw on them
    ''' until a value is assigned.
    ''' </summary>
    Private strRehberSearchLetter As String
    Private strRehberSearchIsim As String
    Private strRehberSearchSoyad As String
    Private strRehberSearchSirket As String
    Private strRehberSearchTelefon As String
    ''' <summary>
    ''' Starts False. Like the search strings it keeps its last value between searches until code
    ''' resets it.
    ''' </summary>
    Private blnRehberSearchByAnd As Boolean
    ''' <summary>
    ''' Both arrays are declared without bounds, so they stay Nothing until the first ReDim. UBound
    ''' or any index on them before that throws.
    ''' </summary>
    Private intRehberID() As Integer
    Private intRehberAramaID() As Integer
    ''' <summary>
    ''' This starts at 0, the same as the index of the first row. It cannot tell "no previous row"
    ''' apart from row 0 until code stores something else.
    ''' </summary>
    Private intRehberPreviousRowIndex As Integer

#End Region

#Region "Telekomlar Ýlgili Deðiþkenler"
    ''' <summary>
    ''' This starts at 0, which is also the index of the first column.
    ''' </summary>
    Private intTelekomSureColumnIndex As Integer
    ''' <summary>
    ''' These start as Nothing, with the same rule as the search strings above.
    ''' </summary>
    Private strTelekomlarTelekomKey As String
    Private strTelekomlarTarifeKey As String

    ''' <summary>
    ''' DataGridCell is a structure, so these two fields are never Nothing and assigning one copies
    ''' it. Until set, each equals RowNumber 0, ColumnNumber 0, the top-left cell, so an "is
    ''' Nothing" test cannot detect that no cell was stored yet. This is the cell type used by the
    ''' legacy DataGrid, the type of dtg_Rehber_YeniKayit.
    ''' </summary>
    Private myPreviousCellUcret As DataGridCell
    Private myPreviousCellSure As DataGridCell

    ''' <summary>
    ''' It is declared without New, so it holds the default value of clsCellColorEnum until
    ''' assigned, which is Nothing if that type is a class. It then keeps its value for the life of
    ''' the form instance.
    ''' </summary>
    Private CellColorEnum As clsCellColorEnum
#End Region

#Region " Controls "

    ''' <summary>
    ''' An IContainer disposes every component added to it when it is disposed itself, so components
    ''' created with it, such as timers or a tooltip, are released together. The field stays Nothing
    ''' until an instance is assigned, and calling a member on it before then throws
    ''' NullReferenceException.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every Friend WithEvents field rewires its Handles-bound handlers on assignment. The old
    ''' instance is detached and the new one attached, so replacing a control in code keeps its
    ''' event handlers. Friend also makes the fields reachable from anywhere in the assembly.
    ''' </summary>
    Friend WithEvents lbl_Caption As System.Windows.Forms.Label
    ''' <summary>
    ''' These window buttons are Labels. A Label cannot take focus or be reached with Tab, so these
    ''' labels have no keyboard route of their own and respond only through mouse events such as
    ''' Click, MouseEnter and MouseLeave.
    ''' </summary>
    Friend WithEvents lbl_WndClose As System.Windows.Forms.Label
    Friend WithEvents lbl_WndMaximizeExSize As System.Windows.Forms.Label
    Friend WithEvents lbl_WndMinimize As System.Windows.Forms.Label
    Friend WithEvents lbl_Corner As System.Windows.Forms.Label
    Friend WithEvents pnl_Main As System.Windows.Forms.Panel
    Friend WithEvents pnl_Menu As System.Windows.Forms.Panel
    Friend WithEvents pnl_Banner As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Splitter resizes the control docked immediately before it in the z-order. Changing the
    ''' docking or z-order of the panels around it changes which panel it resizes.
    ''' </summary>
    Friend WithEvents spl_Horizontal As System.Windows.Forms.Splitter
    Friend WithEvents pnl_Tabs As System.Windows.Forms.Panel
    ''' <summary>
    ''' A PictureBox displays the Image assigned to it and cannot take focus. These two share their
    ''' names with imgTabEnd and imgTabTile.
    ''' </summary>
    Friend WithEvents pic_TabEnd As System.Windows.Forms.PictureBox
    Friend WithEvents pic_TabTile As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_SubMenu As System.Windows.Forms.Panel
    ''' <summary>
    ''' These are the ContextMenu and MenuItem classes, not ToolStrip menus. Items live in
    ''' MenuItems, and a MenuItem's Index sets its position within its parent.
    ''' </summary>
    Friend WithEvents ctm_SM_File As System.Windows.Forms.ContextMenu
    Friend WithEvents mni_Quit As System.Windows.Forms.MenuItem
    Friend WithEvents mni_SwitchView As System.Windows.Forms.MenuItem
    Friend WithEvents pnl_InfoBar As System.Windows.Forms.Panel
    Friend WithEvents pnl_Icons As System.Windows.Forms.Panel
    ''' <summary>
    ''' The six numbered splitter panels are plain Panels and not Splitter controls. Unlike
    ''' spl_Horizontal, dragging them resizes nothing.
    ''' </summary>
    Friend WithEvents pnl_IconsSplitter1 As System.Windows.Forms.Panel
    Friend WithEvents pnl_IconsSplitter2 As System.Windows.Forms.Panel
    Friend WithEvents pnl_IconsSplitter3 As System.Windows.Forms.Panel
    Friend WithEvents pnl_IconsSplitter4 As System.Windows.Forms.Panel
    Friend WithEvents pnl_IconsSplitter5 As System.Windows.Forms.Panel
    Friend WithEvents pnl_IconsSplitter6 As System.Windows.Forms.Panel
    Friend WithEvents pic_SubMenuLeft As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_SubMenuArea1 As System.Windows.Forms.Panel
    Friend WithEvents pic_SubMenuSeperator1 As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_SubMenuArea2 As System.Windows.Forms.Panel
    Friend WithEvents pnl_SubMenuArea3 As System.Windows.Forms.Panel
    Friend WithEvents pic_SubMenuRight As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_LeftIconMenu As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Label raises one MouseDown and one MouseUp per press and does not repeat while the button
    ''' is held. Any repeated scrolling while the mouse stays down has to come from a timer such as
    ''' tmr_Scroll, started and stopped from those events.
    ''' </summary>
    Friend WithEvents lbl_ScrollUp As System.Windows.Forms.Label
    Friend WithEvents lbl_ScrollDown As System.Windows.Forms.Label
    Friend WithEvents pnl_ScrollArea As System.Windows.Forms.Panel
    ''' <summary>
    ''' Forms timers deliver Tick through the message loop on the UI thread. A Tick handler never
    ''' runs at the same time as another handler on this form, unless Application.DoEvents pumps
    ''' messages inside one. A slow Tick also stalls the window.
    ''' </summary>
    Friend WithEvents tmr_Scroll As System.Windows.Forms.Timer
    ''' <summary>
    ''' Seven lbl_LM_ labels are listed here, one each for Telekomlar, Rehber, Hatlar, Dahililer,
    ''' Kullanicilar, Departmanlar and Genel. The area names differ from the six colSlideMenu_
    ''' suffixes: Telekomlar and Rehber have labels here but no collection, and KullaniciKodlari has
    ''' a collection but no label in this list.
    ''' </summary>
    Friend WithEvents lbl_LM_Telekomlar As System.Windows.Forms.Label
    Friend WithEvents lbl_LM_Rehber As System.Windows.Forms.Label
    Friend WithEvents lbl_LM_Hatlar As System.Windows.Forms.Label
    Friend WithEvents lbl_LM_Dahililer As System.Windows.Forms.Label
    Friend WithEvents lbl_LM_Kullanicilar As System.Windows.Forms.Label
    Friend WithEvents lbl_LM_Departmanlar As System.Windows.Forms.Label
    Friend WithEvents lbl_LM_Genel As System.Windows.Forms.Label
    ''' <summary>
    ''' The lbl_TM_ labels use the same seven suffixes in the same order as the lbl_LM_ labels, so
    ''' each area can be reached from both label sets by swapping LM for TM in the name.
    ''' </summary>
    Friend WithEvents lbl_TM_Telekomlar As System.Windows.Forms.Label
    Friend WithEvents lbl_TM_Rehber As System.Windows.Forms.Label
    Friend WithEvents lbl_TM_Hatlar As System.Windows.Forms.Label
    Friend WithEvents lbl_TM_Dahililer As System.Windows.Forms.Label
    Friend WithEvents lbl_TM_Kullanicilar As System.Windows.Forms.Label
    Friend WithEvents lbl_TM_Departmanlar As System.Windows.Forms.Label
    Friend WithEvents lbl_TM_Genel As System.Windows.Forms.Label
    Friend WithEvents pnl_Genel As System.Windows.Forms.Panel
    ''' <summary>
    ''' Six MultiChart fields are declared: three with Genel names and one each for Kullanicilar,
    ''' Departmanlar and Hatlar. Each has a matching InfoHead label, an Amount/Duration/Cost radio
    ''' trio and a Previous/Current/Next button trio further down, paired by name.
    ''' </summary>
    Friend WithEvents mct_Genel_Kullanici As MultiChart.MultiChart
    Friend WithEvents mct_Genel_Departman As MultiChart.MultiChart
    Friend WithEvents mct_Genel_FirmaGenel As MultiChart.MultiChart
    ''' <summary>
    ''' This panel and label have the same types as pnlInfoArea and lblInfoScroll, so those fields
    ''' can refer to this pair or to the Departman, Kullanici or Hat info pairs below. Assigning a
    ''' control to one of those fields adds a second reference to it without moving or copying the
    ''' control.
    ''' </summary>
    Friend WithEvents pnl_Genel_GenelInfoArea As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_GenelInfo As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered Panel and PictureBox fields carry generic names. Their order in this list does
    ''' not decide their parent, which comes from the Controls collection each is added to.
    ''' </summary>
    Friend WithEvents Panel33 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Every info area has a ScrollDown and a ScrollUp label named the same way for GenelInfo,
    ''' DepartmanInfo, KullaniciInfo and HatInfo. Code for one area can be mirrored for another by
    ''' changing only the middle part of the name.
    ''' </summary>
    Friend WithEvents lbl_Genel_GenelInfoScrollDown As System.Windows.Forms.Label
    Friend WithEvents Panel34 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_GenelInfoScrollUp As System.Windows.Forms.Label
    Friend WithEvents Panel35 As System.Windows.Forms.Panel
    Friend WithEvents Panel36 As System.Windows.Forms.Panel
    Friend WithEvents Panel37 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel38 As System.Windows.Forms.Panel
    Friend WithEvents Panel39 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Genel_FirmaGenel As System.Windows.Forms.Label
    Friend WithEvents pnl_Departmanlar_DepartmanBorder As System.Windows.Forms.Panel
    Friend WithEvents pnl_Kullanicilar_KullaniciBorder As System.Windows.Forms.Panel
    Friend WithEvents pnl_Genel_DepartmanBorder As System.Windows.Forms.Panel
    Friend WithEvents Panel32 As System.Windows.Forms.Panel
    Friend WithEvents Panel40 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_DepartmanInfo As System.Windows.Forms.Label
    Friend WithEvents Panel42 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_DepartmanInfoScrollDown As System.Windows.Forms.Label
    Friend WithEvents Panel43 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_DepartmanInfoScrollUp As System.Windows.Forms.Label
    Friend WithEvents Panel44 As System.Windows.Forms.Panel
    Friend WithEvents Panel45 As System.Windows.Forms.Panel
    Friend WithEvents Panel46 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel47 As System.Windows.Forms.Panel
    Friend WithEvents Panel48 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Genel_Departman As System.Windows.Forms.Label
    Friend WithEvents pnl_Genel_KullaniciBorder As System.Windows.Forms.Panel
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Genel_KullaniciInfoArea As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_KullaniciInfo As System.Windows.Forms.Label
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_KullaniciInfoScrollDown As System.Windows.Forms.Label
    Friend WithEvents Panel16 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_KullaniciInfoScrollUp As System.Windows.Forms.Label
    Friend WithEvents Panel17 As System.Windows.Forms.Panel
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Friend WithEvents Panel19 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel20 As System.Windows.Forms.Panel
    Friend WithEvents Panel21 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Genel_Kullanici As System.Windows.Forms.Label
    Friend WithEvents pnl_Genel_DepartmanInfoArea As System.Windows.Forms.Panel
    ''' <summary>
    ''' Icon PictureBoxes raise Click but cannot take focus, so the keyboard cannot trigger them.
    ''' pic_Icons_GorusmeListesi further down works the same way.
    ''' </summary>
    Friend WithEvents pic_Icons_AccountCodeTanimla As System.Windows.Forms.PictureBox
    Friend WithEvents pnl_Kullanicilar_Top As System.Windows.Forms.Panel
    Friend WithEvents pnl_Kullanicilar_Bottom As System.Windows.Forms.Panel
    ''' <summary>
    ''' One ToolTip provider serves many controls: SetToolTip stores a separate text for each one.
    ''' The timing settings AutomaticDelay, InitialDelay and AutoPopDelay belong to the provider, so
    ''' they cannot differ between controls, and setting Active to False turns off every tip it
    ''' manages at once.
    ''' </summary>
    Friend WithEvents ttp_ShortDesc As System.Windows.Forms.ToolTip
    Friend WithEvents pnl_Dahililer_Top As System.Windows.Forms.Panel
    Friend WithEvents pnl_Departmanlar_Top As System.Windows.Forms.Panel
    Friend WithEvents pnl_Departmanlar_Bottom As System.Windows.Forms.Panel
    Friend WithEvents pnl_Hatlar_Top As System.Windows.Forms.Panel
    Friend WithEvents pnl_Hatlar_HatBorder As System.Windows.Forms.Panel
    Friend WithEvents Panel14 As System.Windows.Forms.Panel
    Friend WithEvents Panel41 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Hatlar_HatInfo As System.Windows.Forms.Label
    Friend WithEvents Panel50 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Hatlar_HatInfoScrollDown As System.Windows.Forms.Label
    Friend WithEvents Panel51 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Hatlar_HatInfoScrollUp As System.Windows.Forms.Label
    Friend WithEvents Panel52 As System.Windows.Forms.Panel
    Friend WithEvents Panel53 As System.Windows.Forms.Panel
    Friend WithEvents mct_Hatlar_Hat As MultiChart.MultiChart
    Friend WithEvents Panel54 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel55 As System.Windows.Forms.Panel
    Friend WithEvents Panel56 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Hatlar_Hat As System.Windows.Forms.Label
    Friend WithEvents pnl_Hatlar_Bottom As System.Windows.Forms.Panel
    Friend WithEvents pnl_Hatlar_HatInfoArea As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each report's AramaTipi group has eight call-type checkboxes. For Rapor1 and Rapor2 the
    ''' eighth, Milletlerarasi, is declared further down, apart from the other seven.
    ''' </summary>
    Friend WithEvents chk_Rapor1_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor1_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor1_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor1_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor1_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor1_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor1_Sehirici As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The three direction radios per report are mutually exclusive only while they share one
    ''' parent container. WinForms unchecks siblings within the same parent, so moving one into
    ''' another container lets two be checked at once.
    ''' </summary>
    Friend WithEvents grb_Rapor1_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Rapor1_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor1_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor1_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Rapor1_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents grb_Rapor2_AramaYonu As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Checking a RadioButton raises CheckedChanged twice: on the one that turned on and on the
    ''' sibling that turned off. A handler that acts on every CheckedChanged therefore runs twice
    ''' per click unless it tests the sender's Checked first.
    ''' </summary>
    Friend WithEvents rad_Rapor2_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor2_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor2_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Rapor2_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Rapor2_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor2_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor2_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor2_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor2_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor2_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor2_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents grb_Rapor2_TarihAraligi As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The two pickers are independent, and nothing here keeps Tarih1 on or before Tarih2. Each
    ''' Value is a full DateTime that includes the time of day, and a new picker starts at the
    ''' current date and time, so a range taken as picked can drop part of its first or last day.
    ''' Comparing Value.Date avoids that. Setting Value outside MinDate to MaxDate throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents dtp_Rapor2_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Rapor2_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents chk_Rapor1_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor2_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents grb_Rapor3_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Rapor3_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor3_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor3_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Rapor3_AramaTipi As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' From Rapor3 on, each report's eight call-type checkboxes are declared together, with
    ''' Milletlerarasi between CepTelefonu and Sehirlerarasi. A CheckBox starts unchecked, so a
    ''' filter built only from checked boxes has no call types until the user ticks one.
    ''' </summary>
    Friend WithEvents chk_Rapor3_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor3_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor3_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor3_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor3_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor3_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor3_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor3_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents grb_Rapor3_TarihAraligi As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' In every date pair Tarih2 is declared before Tarih1. Field order has no effect, so which
    ''' picker is the start and which the end depends only on the code that reads them.
    ''' </summary>
    Friend WithEvents dtp_Rapor3_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Rapor3_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_Rapor4_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Rapor4_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor4_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor4_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Rapor4_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Rapor4_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor4_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor4_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor4_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor4_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor4_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor4_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor4_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents grb_Rapor4_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Rapor4_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Rapor4_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_Rapor5_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Rapor5_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor5_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor5_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Rapor5_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Rapor5_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor5_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor5_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor5_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor5_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor5_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor5_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor5_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents grb_Rapor5_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Rapor5_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Rapor5_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents pic_Icons_GorusmeListesi As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A TextBox yields free text. A count read from it has to be parsed, and non-numeric input
    ''' will not convert to an integer.
    ''' </summary>
    Friend WithEvents grb_Rapor4_AramaAdedi As System.Windows.Forms.GroupBox
    Friend WithEvents txt_Rapor4_AramaAdedi As System.Windows.Forms.TextBox
    Friend WithEvents grb_Rapor5_AramaAdedi As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A TextBox accepts up to 32767 characters by default, including letters and signs, unless
    ''' code filters input. Integer.TryParse returns False for such text, while CInt throws
    ''' InvalidCastException on it, so the way the count is read decides whether bad input fails
    ''' quietly or stops the call.
    ''' </summary>
    Friend WithEvents txt_Rapor5_AramaAdedi As System.Windows.Forms.TextBox
    Friend WithEvents grb_Rapor6_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Rapor6_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor6_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor6_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Rapor6_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Rapor6_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor6_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor6_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor6_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor6_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor6_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor6_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor6_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents grb_Rapor6_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Rapor6_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Rapor6_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_Rapor7_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Rapor7_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor7_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor7_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Rapor7_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Rapor7_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor7_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor7_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor7_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor7_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor7_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor7_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Rapor7_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents grb_Rapor7_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Rapor7_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Rapor7_Tarih1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' From Rapor8 to Rapor11 the Genel reports have only a direction group and a date range, with
    ''' no AramaTipi checkboxes. Code that reads eight call-type checkboxes per report cannot be
    ''' applied to them.
    ''' </summary>
    Friend WithEvents grb_Rapor8_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Rapor8_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor8_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor8_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Rapor8_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Rapor8_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Rapor8_Tarih1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' The Genel RaporAl buttons are listed from Rapor7 down to Rapor1 and then Rapor8. This order
    ''' has no bearing on keyboard tab order, which comes from each button's TabIndex.
    ''' </summary>
    Friend WithEvents btn_Genel_Rapor7_RaporAl As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_Rapor6_RaporAl As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_Rapor5_RaporAl As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_Rapor4_RaporAl As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_Rapor3_RaporAl As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_Rapor2_RaporAl As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_Rapor1_RaporAl As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_Rapor8_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Rapor9_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Rapor9_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor9_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor9_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Rapor9_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Rapor9_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Rapor9_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_Genel_Rapor9_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Rapor10_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Rapor10_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor10_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor10_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Rapor10_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Rapor10_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Rapor10_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_Genel_Rapor10_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Rapor11_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Rapor11_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor11_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Rapor11_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Rapor11_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Rapor11_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Rapor11_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_Genel_Rapor11_RaporAl As System.Windows.Forms.Button
    Friend WithEvents pnl_Genel_Top As System.Windows.Forms.Panel
    Friend WithEvents pnl_Genel_Bottom As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_SM_Dummy As System.Windows.Forms.Label
    ''' <summary>
    ''' The Genel slide menu has eleven SM entries, SM01 to SM11, matching the eleven Genel report
    ''' groups. Each area's slide menu has as many entries as it has reports: 6 for Departmanlar and
    ''' 4 each for Kullanicilar, Dahililer, Hatlar and KullaniciKodlari.
    ''' </summary>
    Friend WithEvents pnl_Genel_SM11 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Genel_SM10 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_SM10 As System.Windows.Forms.Label
    Friend WithEvents pnl_Genel_SM09 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_SM09 As System.Windows.Forms.Label
    Friend WithEvents pnl_Genel_SM08 As System.Windows.Forms.Panel
    Friend WithEvents pnl_Genel_SM07 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_SM07 As System.Windows.Forms.Label
    Friend WithEvents pnl_Genel_SM06 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_SM06 As System.Windows.Forms.Label
    Friend WithEvents pnl_Genel_SM05 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_SM05 As System.Windows.Forms.Label
    Friend WithEvents pnl_Genel_SM04 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_SM04 As System.Windows.Forms.Label
    Friend WithEvents pnl_Genel_SM03 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Genel_SM03 As System.Windows.Forms.Label
    ''' <summary>
    ''' Panels and labels pair by the number in their names and not by position in this list. Here
    ''' lbl_Hatlar_SM03 follows pnl_Hatlar_SM02 and lbl_Hatlar_SM04 follows pnl_Hatlar_SM03, so
    ''' finding a label from the line after its panel picks the wrong one.
    ''' </summary>
    Friend WithEvents pnl_Hatlar_SM02 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Hatlar_SM03 As System.Windows.Forms.Label
    Friend WithEvents pnl_Hatlar_SM03 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Hatlar_SM04 As System.Windows.Forms.Label
    Friend WithEvents pnl_Hatlar_SM04 As System.Windows.Forms.Panel
    Friend WithEvents lbl_Hatlar_SM_Dummy As System.Windows.Forms.Label
    ''' <summary>
    ''' A Forms Timer starts disabled and does nothing until Enabled is True or Start is called. Its
    ''' Interval defaults to 100 milliseconds, and setting it below 1 throws
    ''' ArgumentOutOfRangeException. It keeps ticking until stopped, so an open or close animation
    ''' driven by it must stop it when the last frame is reached.
    ''' </summary>
    Friend WithEvents tmr_MenuOpenClose_Hatlar As System.Windows.Forms.Timer
    ''' <summary>
    ''' A ContextMenu appears only when it is assigned to a control's ContextMenu property or when
    ''' Show is called with a control and a point. That point is in the control's client
    ''' coordinates, not screen coordinates. Its Popup event fires just before the menu is drawn,
    ''' which is the point where items can be enabled or hidden for the current state.
    ''' </summary>
    Friend WithEvents ctm_Hatlar_Rapor As System.Windows.Forms.ContextMenu
    Friend WithEvents grb_Departmanlar_Rapor1_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Departmanlar_Rapor1_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Departmanlar_Rapor1_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Departmanlar_Rapor1_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Departmanlar_Rapor1_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents btn_Departmanlar_Rapor1_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Departmanlar_Rapor1_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Departmanlar_Rapor1_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Departmanlar_Rapor1_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_Departmanlar_Rapor1_Departmanlar As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Departmanlar_Rapor1_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor1_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor1_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor1_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor1_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor1_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor1_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor1_Sehirici As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' In a CheckedListBox, checking and selecting are separate. An item can be highlighted without
    ''' being checked, so CheckedItems and SelectedItems can differ. With CheckOnClick left False,
    ''' the first click only selects and a second click checks.
    ''' </summary>
    Friend WithEvents clb_Departmanlar_Rapor1_Departmanlar As System.Windows.Forms.CheckedListBox
    Friend WithEvents grb_Departmanlar_Rapor3_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Departmanlar_Rapor3_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Departmanlar_Rapor3_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Departmanlar_Rapor3_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Departmanlar_Rapor3_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Departmanlar_Rapor3_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor3_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor3_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor3_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor3_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor3_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor3_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor3_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents grb_Departmanlar_Rapor3_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Departmanlar_Rapor3_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Departmanlar_Rapor3_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_Departmanlar_Rapor2_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Departmanlar_Rapor2_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Departmanlar_Rapor2_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Departmanlar_Rapor2_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Departmanlar_Rapor2_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Departmanlar_Rapor2_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor2_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor2_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor2_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor2_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor2_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor2_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Departmanlar_Rapor2_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Departmanlar_Rapor2_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Departmanlar_Rapor2_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Departmanlar_Rapor2_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Departmanlar_Rapor2_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_Departmanlar_Rapor2_Departmanlar As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' With AutoCheck at its default of True, a click checks the RadioButton and clears its
    ''' siblings. With AutoCheck False, a click still raises Click but leaves Checked unchanged, and
    ''' the code must set it.
    ''' </summary>
    Friend WithEvents rad_Kullanicilar_Rapor1_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Kullanicilar_Rapor1_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Kullanicilar_Rapor1_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor1_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor1_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor1_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor1_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor1_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor1_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor1_Sehirici As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Button.Click is raised by a mouse click, by Space or Enter while the button has focus, and
    ''' by PerformClick. A disabled button raises no Click, so disabling a RaporAl button is the way
    ''' to stop it from starting another report.
    ''' </summary>
    Friend WithEvents btn_Kullanicilar_Rapor1_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Kullanicilar_Rapor1_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Kullanicilar_Rapor1_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Kullanicilar_Rapor1_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_Kullanicilar_Rapor2_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Kullanicilar_Rapor2_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Kullanicilar_Rapor2_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Kullanicilar_Rapor2_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Kullanicilar_Rapor2_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Kullanicilar_Rapor2_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor2_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor2_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor2_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor2_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor2_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor2_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor2_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Kullanicilar_Rapor2_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Kullanicilar_Rapor2_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Kullanicilar_Rapor2_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Kullanicilar_Rapor2_Tarih1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' Kullanicilar Rapor4 has no AramaTipi group. It shares this with the fourth report of
    ''' Dahililer, Hatlar and KullaniciKodlari.
    ''' </summary>
    Friend WithEvents grb_Kullanicilar_Rapor4_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Kullanicilar_Rapor4_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Kullanicilar_Rapor4_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Kullanicilar_Rapor4_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Kullanicilar_Rapor4_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Kullanicilar_Rapor4_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Kullanicilar_Rapor4_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_Kullanicilar_Rapor4_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Kullanicilar_Rapor3_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Kullanicilar_Rapor3_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Kullanicilar_Rapor3_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Kullanicilar_Rapor3_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Kullanicilar_Rapor3_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Kullanicilar_Rapor3_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor3_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor3_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor3_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor3_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor3_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor3_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Kullanicilar_Rapor3_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Kullanicilar_Rapor3_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Kullanicilar_Rapor3_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Kullanicilar_Rapor3_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Kullanicilar_Rapor3_Tarih1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' This report has no AramaTipi group, as with the other fourth reports.
    ''' </summary>
    Friend WithEvents grb_Dahililer_Rapor4_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Dahililer_Rapor4_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Dahililer_Rapor4_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Dahililer_Rapor4_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Dahililer_Rapor4_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Dahililer_Rapor4_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Dahililer_Rapor4_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btn_Dahililer_Rapor4_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Dahililer_Rapor3_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Dahililer_Rapor3_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Dahililer_Rapor3_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Dahililer_Rapor3_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Dahililer_Rapor3_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Dahililer_Rapor3_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor3_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor3_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor3_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor3_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor3_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor3_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor3_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Dahililer_Rapor3_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Dahililer_Rapor3_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Dahililer_Rapor3_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Dahililer_Rapor3_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_Dahililer_Rapor2_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Dahililer_Rapor2_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Dahililer_Rapor2_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Dahililer_Rapor2_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Dahililer_Rapor2_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Dahililer_Rapor2_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor2_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor2_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor2_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor2_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor2_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor2_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor2_Sehirici As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Dahililer_Rapor2_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Dahililer_Rapor2_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Dahililer_Rapor2_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Dahililer_Rapor2_Tarih1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents grb_Dahililer_Rapor1_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Dahililer_Rapor1_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Dahililer_Rapor1_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Dahililer_Rapor1_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents grb_Dahililer_Rapor1_AramaTipi As System.Windows.Forms.GroupBox
    Friend WithEvents chk_Dahililer_Rapor1_TelekomServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor1_MesajServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor1_ISPServisleri As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor1_UcretsizServisler As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor1_CepTelefonu As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor1_Milletlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents chk_Dahililer_Rapor1_Sehirlerarasi As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Dahililer_Rapor1_RaporAl As System.Windows.Forms.Button
    Friend WithEvents grb_Dahililer_Rapor1_TarihAraligi As System.Windows.Forms.GroupBox
    Friend WithEvents dtp_Dahililer_Rapor1_Tarih2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp_Dahililer_Rapor1_Tarih1 As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' The Hatlar Rapor1 direction trio is named like every other AramaYonu trio. WinForms keeps at
    ''' most one checked per parent but does not require one, so all three can be unchecked until
    ''' one is set in code or clicked.
    ''' </summary>
    Friend WithEvents grb_Hatlar_Rapor1_AramaYonu As System.Windows.Forms.GroupBox
    Friend WithEvents rad_Hatlar_Rapor1_YonIcdis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Hatlar_Rapor1_YonIc As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Hatlar_Rapor1_YonDis As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Genel_DepartmanTypeCost As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Genel_KullaniciInfoHead As System.Windows.Forms.Label
    ''' <summary>
    ''' Amount, Duration and Cost are three choices for the same chart area. They match
    ''' lbl_Genel_KullaniciInfoHead and mct_Genel_Kullanici through the Genel_Kullanici part of
    ''' their names, and like the direction radios they exclude each other only within one parent.
    ''' </summary>
    Friend WithEvents rad_Genel_KullaniciTypeAmount As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Genel_KullaniciTypeDuration As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Genel_KullaniciTypeCost As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Departmanlar_DepartmanTypeAmount As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Departmanlar_DepartmanTypeDuration As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Departmanlar_DepartmanTypeCost As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Kullanicilar_KullaniciInfoHead As System.Windows.Forms.Label
    Friend WithEvents rad_Kullanicilar_KullaniciTypeAmount As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Kullanicilar_KullaniciTypeDuration As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Kullanicilar_KullaniciTypeCost As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Hatlar_HatInfoHead As System.Windows.Forms.Label
    Friend WithEvents rad_Hatlar_HatTypeAmount As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Hatlar_HatTypeDuration As System.Windows.Forms.RadioButton
    Friend WithEvents rad_Hatlar_HatTypeCost As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_Departmanlar_DepartmanInfoHead As System.Windows.Forms.Label
    ''' <summary>
    ''' Previous and Next here pair with btn_Genel_DepartmanCurrent further down. Each of the six
    ''' chart areas has such a trio.
    ''' </summary>
    Friend WithEvents btn_Genel_DepartmanNext As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_DepartmanPrevious As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_KullaniciNext As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_KullaniciPrevious As System.Windows.Forms.Button
    Friend WithEvents btn_Departmanlar_DepartmanNext As System.Windows.Forms.Button
    Friend WithEvents btn_Departmanlar_DepartmanPrevious As System.Windows.Forms.Button
    Friend WithEvents btn_Hatlar_HatNext As System.Windows.Forms.Button
    Friend WithEvents btn_Hatlar_HatPrevious As System.Windows.Forms.Button
    Friend WithEvents ctm_SM_Help As System.Windows.Forms.ContextMenu
    ''' <summary>
    ''' A MenuItem with Enabled set to False is drawn greyed and raises no Click. One with Visible
    ''' set to False is left out of the menu entirely.
    ''' </summary>
    Friend WithEvents mni_About As System.Windows.Forms.MenuItem
    Friend WithEvents btn_Kullanicilar_KullaniciNext As System.Windows.Forms.Button
    Friend WithEvents btn_Kullanicilar_KullaniciPrevious As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_DepartmanCurrent As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_KullaniciCurrent As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_GenelCurrent As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_GenelNext As System.Windows.Forms.Button
    Friend WithEvents btn_Genel_GenelPrevious As System.Windows.Forms.Button
    Friend WithEvents btn_Departmanlar_DepartmanCurrent As System.Windows.Forms.Button
    Friend WithEvents btn_Kullanicilar_KullaniciCurrent As System.Windows.Forms.Button
    Friend WithEvents btn_Hatlar_HatCurrent As System.Windows.Forms.Button
    ''' <summary>
    ''' Panel57 and PictureBox13 to PictureBox15 carry generic numbered names, like Panel33 above.
    ''' As Controls they are disposed along with the form when it disposes the control tree that
    ''' holds them.
    ''' </summary>
    Friend WithEvents Panel57 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox

#End Region

End Class
