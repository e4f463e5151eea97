#Region " Usings "
Imports SolbeLor.DefaultMethodDefinitions
Imports ZalsalioCore.Common
Imports CrystalDecisions.CrystalReports.Engine
Imports MultiChart.MultiChart
Imports AxMSFlexGridLib
#End Region

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        Me.Panel29 = New System.Windows.Forms.Panel
        Me.Panel30 = New System.Windows.Forms.Panel
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.lbl_Kullanicilar_Kullanici = New System.Windows.Forms.Label
        Me.pnl_Kullanicilar_SlideMenu = New System.Windows.Forms.Panel
        Me.lbl_Kullanicilar_SM_Dummy = New System.Windows.Forms.Label
        Me.pnl_Kullanicilar_SM04 = New System.Windows.Forms.Panel
        Me.grb_Kullanicilar_Rapor4_Kullanicilar = New System.Windows.Forms.GroupBox
        Me.llb_Kullanicilar_Rapor4_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Kullanicilar_Rapor4_Dummy = New System.Windows.Forms.Label
        Me.llb_Kullanicilar_Rapor4_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Kullanicilar_Rapor4_Kullanicilar = New System.Windows.Forms.CheckedListBox
        Me.grb_Kullanicilar_Rapor4_AramaYonu = New System.Windows.Forms.GroupBox
        Me.rad_Kullanicilar_Rapor4_YonIcdis = New System.Windows.Forms.RadioButton
        Me.rad_Kullanicilar_Rapor4_YonIc = New System.Windows.Forms.RadioButton
        Me.rad_Kullanicilar_Rapor4_YonDis = New System.Windows.Forms.RadioButton
        Me.grb_Kullanicilar_Rapor4_TarihAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Kullanicilar_Rapor4_Tarih2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Kullanicilar_Rapor4_Tarih1 = New System.Windows.Forms.DateTimePicker
        Me.btn_Kullanicilar_Rapor4_RaporAl = New System.Windows.Forms.Button
        Me.lbl_Kullanicilar_SM04 = New System.Windows.Forms.Label
        Me.pnl_Kullanicilar_SM03 = New System.Windows.Forms.Panel
        Me.grb_Kullanicilar_Rapor3_Kullanicilar = New System.Windows.Forms.GroupBox
        Me.llb_Kullanicilar_Rapor3_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Kullanicilar_Rapor3_Dummy = New System.Windows.Forms.Label
        Me.llb_Kullanicilar_Rapor3_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Kullanicilar_Rapor3_Kullanicilar = New System.Windows.Forms.CheckedListBox
        Me.grb_Kullanicilar_Rapor3_AramaYonu = New System.Windows.Forms.GroupBox
        Me.rad_Kullanicilar_Rapor3_YonIcdis = New System.Windows.Forms.RadioButton
        Me.rad_Kullanicilar_Rapor3_YonIc = New System.Windows.Forms.RadioButton
        Me.rad_Kullanicilar_Rapor3_YonDis = New System.Windows.Forms.RadioButton
        Me.grb_Kullanicilar_Rapor3_AramaTipi = New System.Windows.Forms.GroupBox
        Me.chk_Kullanicilar_Rapor3_TelekomServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor3_MesajServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor3_ISPServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor3_UcretsizServisler = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor3_CepTelefonu = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor3_Milletlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor3_Sehirlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor3_Sehirici = New System.Windows.Forms.CheckBox
        Me.btn_Kullanicilar_Rapor3_RaporAl = New System.Windows.Forms.Button
        Me.grb_Kullanicilar_Rapor3_TarihAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Kullanicilar_Rapor3_Tarih2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Kullanicilar_Rapor3_Tarih1 = New System.Windows.Forms.DateTimePicker
        Me.lbl_Kullanicilar_SM03 = New System.Windows.Forms.Label
        Me.pnl_Kullanicilar_SM02 = New System.Windows.Forms.Panel
        Me.grb_Kullanicilar_Rapor2_Kullanicilar = New System.Windows.Forms.GroupBox
        Me.llb_Kullanicilar_Rapor2_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Kullanicilar_Rapor2_Dummy = New System.Windows.Forms.Label
        Me.llb_Kullanicilar_Rapor2_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Kullanicilar_Rapor2_Kullanicilar = New System.Windows.Forms.CheckedListBox
        Me.grb_Kullanicilar_Rapor2_AramaYonu = New System.Windows.Forms.GroupBox
        Me.rad_Kullanicilar_Rapor2_YonIcdis = New System.Windows.Forms.RadioButton
        Me.rad_Kullanicilar_Rapor2_YonIc = New System.Windows.Forms.RadioButton
        Me.rad_Kullanicilar_Rapor2_YonDis = New System.Windows.Forms.RadioButton
        Me.grb_Kullanicilar_Rapor2_AramaTipi = New System.Windows.Forms.GroupBox
        Me.chk_Kullanicilar_Rapor2_TelekomServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor2_MesajServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor2_ISPServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor2_UcretsizServisler = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor2_CepTelefonu = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor2_Milletlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor2_Sehirlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor2_Sehirici = New System.Windows.Forms.CheckBox
        Me.btn_Kullanicilar_Rapor2_RaporAl = New System.Windows.Forms.Button
        Me.grb_Kullanicilar_Rapor2_TarihAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Kullanicilar_Rapor2_Tarih2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Kullanicilar_Rapor2_Tarih1 = New System.Windows.Forms.DateTimePicker
        Me.lbl_Kullanicilar_SM02 = New System.Windows.Forms.Label
        Me.pnl_Kullanicilar_SM01 = New System.Windows.Forms.Panel
        Me.grb_Kullanicilar_Rapor1_Kullanicilar = New System.Windows.Forms.GroupBox
        Me.llb_Kullanicilar_Rapor1_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Kullanicilar_Rapor1_Dummy = New System.Windows.Forms.Label
        Me.llb_Kullanicilar_Rapor1_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Kullanicilar_Rapor1_Kullanicilar = New System.Windows.Forms.CheckedListBox
        Me.grb_Kullanicilar_Rapor1_AramaYonu = New System.Windows.Forms.GroupBox
        Me.rad_Kullanicilar_Rapor1_YonIcdis = New System.Windows.Forms.RadioButton
        Me.rad_Kullanicilar_Rapor1_YonIc = New System.Windows.Forms.RadioButton
        Me.rad_Kullanicilar_Rapor1_YonDis = New System.Windows.Forms.RadioButton
        Me.grb_Kullanicilar_Rapor1_AramaTipi = New System.Windows.Forms.GroupBox
        Me.chk_Kullanicilar_Rapor1_TelekomServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor1_MesajServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor1_ISPServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor1_UcretsizServisler = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor1_CepTelefonu = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor1_Milletlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor1_Sehirlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Kullanicilar_Rapor1_Sehirici = New System.Windows.Forms.CheckBox
        Me.btn_Kullanicilar_Rapor1_RaporAl = New System.Windows.Forms.Button
        Me.grb_Kullanicilar_Rapor1_TarihAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Kullanicilar_Rapor1_Tarih2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Kullanicilar_Rapor1_Tarih1 = New System.Windows.Forms.DateTimePicker
        Me.lbl_Kullanicilar_SM01 = New System.Windows.Forms.Label
        Me.lbl_Kullanicilar_SM_Top = New System.Windows.Forms.Label
        Me.pnl_Hatlar = New System.Windows.Forms.Panel
        Me.pnl_Hatlar_Bottom = New System.Windows.Forms.Panel
        Me.pnl_Hatlar_Top = New System.Windows.Forms.Panel
        Me.pnl_Hatlar_HatBorder = New System.Windows.Forms.Panel
        Me.Panel14 = New System.Windows.Forms.Panel
        Me.Panel41 = New System.Windows.Forms.Panel
        Me.pnl_Hatlar_HatInfoArea = New System.Windows.Forms.Panel
        Me.lbl_Hatlar_HatInfo = New System.Windows.Forms.Label
        Me.Panel50 = New System.Windows.Forms.Panel
        Me.PictureBox28 = New System.Windows.Forms.PictureBox
        Me.lbl_Hatlar_HatInfoScrollDown = New System.Windows.Forms.Label
        Me.Panel51 = New System.Windows.Forms.Panel
        Me.PictureBox30 = New System.Windows.Forms.PictureBox
        Me.PictureBox29 = New System.Windows.Forms.PictureBox
        Me.Panel62 = New System.Windows.Forms.Panel
        Me.btn_Hatlar_HatCurrent = New System.Windows.Forms.Button
        Me.btn_Hatlar_HatNext = New System.Windows.Forms.Button
        Me.btn_Hatlar_HatPrevious = New System.Windows.Forms.Button
        Me.lbl_Hatlar_HatInfoHead = New System.Windows.Forms.Label
        Me.rad_Hatlar_HatTypeAmount = New System.Windows.Forms.RadioButton
        Me.rad_Hatlar_HatTypeDuration = New System.Windows.Forms.RadioButton
        Me.rad_Hatlar_HatTypeCost = New System.Windows.Forms.RadioButton
        Me.lbl_Hatlar_HatInfoScrollUp = New System.Windows.Forms.Label
        Me.Panel52 = New System.Windows.Forms.Panel
        Me.Panel53 = New System.Windows.Forms.Panel
        Me.mct_Hatlar_Hat = New MultiChart.MultiChart(Me.components)
        Me.Panel54 = New System.Windows.Forms.Panel
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Panel55 = New System.Windows.Forms.Panel
        Me.Panel56 = New System.Windows.Forms.Panel
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.lbl_Hatlar_Hat = New System.Windows.Forms.Label
        Me.pnl_Hatlar_SlideMenu = New System.Windows.Forms.Panel
        Me.lbl_Hatlar_SM_Dummy = New System.Windows.Forms.Label
        Me.pnl_Hatlar_SM04 = New System.Windows.Forms.Panel
        Me.grb_Hatlar_Rapor4_Hatlar = New System.Windows.Forms.GroupBox
        Me.llb_Hatlar_Rapor4_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Hatlar_Rapor4_Dummy = New System.Windows.Forms.Label
        Me.llb_Hatlar_Rapor4_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Hatlar_Rapor4_Hatlar = New System.Windows.Forms.CheckedListBox
        Me.grb_Hatlar_Rapor4_AramaYonu = New System.Windows.Forms.GroupBox
        Me.rad_Hatlar_Rapor4_YonIcdis = New System.Windows.Forms.RadioButton
        Me.rad_Hatlar_Rapor4_YonIc = New System.Windows.Forms.RadioButton
        Me.rad_Hatlar_Rapor4_YonDis = New System.Windows.Forms.RadioButton
        Me.grb_Hatlar_Rapor4_TarihAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Hatlar_Rapor4_Tarih2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Hatlar_Rapor4_Tarih1 = New System.Windows.Forms.DateTimePicker
        Me.btn_Hatlar_Rapor4_RaporAl = New System.Windows.Forms.Button
        Me.lbl_Hatlar_SM04 = New System.Windows.Forms.Label
        Me.pnl_Hatlar_SM03 = New System.Windows.Forms.Panel
        Me.grb_Hatlar_Rapor3_Hatlar = New System.Windows.Forms.GroupBox
        Me.llb_Hatlar_Rapor3_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Hatlar_Rapor3_Dummy = New System.Windows.Forms.Label
        Me.llb_Hatlar_Rapor3_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Hatlar_Rapor3_Hatlar = New System.Windows.Forms.CheckedListBox
        Me.grb_Hatlar_Rapor3_AramaYonu = New System.Windows.Forms.GroupBox
        Me.rad_Hatlar_Rapor3_YonIcdis = New System.Windows.Forms.RadioButton
        Me.rad_Hatlar_Rapor3_YonIc = New System.Windows.Forms.RadioButton
        Me.rad_Hatlar_Rapor3_YonDis = New System.Windows.Forms.RadioButton
        Me.grb_Hatlar_Rapor3_AramaTipi = New System.Windows.Forms.GroupBox
        Me.chk_Hatlar_Rapor3_TelekomServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor3_MesajServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor3_ISPServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor3_UcretsizServisler = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor3_CepTelefonu = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor3_Milletlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor3_Sehirlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor3_Sehirici = New System.Windows.Forms.CheckBox
        Me.btn_Hatlar_Rapor3_RaporAl = New System.Windows.Forms.Button
        Me.grb_Hatlar_Rapor3_TarihAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Hatlar_Rapor3_Tarih2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Hatlar_Rapor3_Tarih1 = New System.Windows.Forms.DateTimePicker
        Me.lbl_Hatlar_SM03 = New System.Windows.Forms.Label
        Me.pnl_Hatlar_SM02 = New System.Windows.Forms.Panel
        Me.grb_Hatlar_Rapor2_Hatlar = New System.Windows.Forms.GroupBox
        Me.llb_Hatlar_Rapor2_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Hatlar_Rapor2_Dummy = New System.Windows.Forms.Label
        Me.llb_Hatlar_Rapor2_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Hatlar_Rapor2_Hatlar = New System.Windows.Forms.CheckedListBox
        Me.grb_Hatlar_Rapor2_AramaYonu = New System.Windows.Forms.GroupBox
        Me.rad_Hatlar_Rapor2_YonIcdis = New System.Windows.Forms.RadioButton
        Me.rad_Hatlar_Rapor2_YonIc = New System.Windows.Forms.RadioButton
        Me.rad_Hatlar_Rapor2_YonDis = New System.Windows.Forms.RadioButton
        Me.grb_Hatlar_Rapor2_AramaTipi = New System.Windows.Forms.GroupBox
        Me.chk_Hatlar_Rapor2_TelekomServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor2_MesajServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor2_ISPServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor2_UcretsizServisler = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor2_CepTelefonu = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor2_Milletlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor2_Sehirlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor2_Sehirici = New System.Windows.Forms.CheckBox
        Me.btn_Hatlar_Rapor2_RaporAl = New System.Windows.Forms.Button
        Me.grb_Hatlar_Rapor2_TarihAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Hatlar_Rapor2_Tarih2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Hatlar_Rapor2_Tarih1 = New System.Windows.Forms.DateTimePicker
        Me.lbl_Hatlar_SM02 = New System.Windows.Forms.Label
        Me.pnl_Hatlar_SM01 = New System.Windows.Forms.Panel
        Me.grb_Hatlar_Rapor1_Hatlar = New System.Windows.Forms.GroupBox
        Me.llb_Hatlar_Rapor1_Temizle = New System.Windows.Forms.LinkLabel
        Me.lbl_Hatlar_Rapor1_Dummy = New System.Windows.Forms.Label
        Me.llb_Hatlar_Rapor1_TumunuSec = New System.Windows.Forms.LinkLabel
        Me.clb_Hatlar_Rapor1_Hatlar = New System.Windows.Forms.CheckedListBox
        Me.grb_Hatlar_Rapor1_AramaYonu = New System.Windows.Forms.GroupBox
        Me.rad_Hatlar_Rapor1_YonIcdis = New System.Windows.Forms.RadioButton
        Me.rad_Hatlar_Rapor1_YonIc = New System.Windows.Forms.RadioButton
        Me.rad_Hatlar_Rapor1_YonDis = New System.Windows.Forms.RadioButton
        Me.grb_Hatlar_Rapor1_AramaTipi = New System.Windows.Forms.GroupBox
        Me.chk_Hatlar_Rapor1_TelekomServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor1_MesajServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor1_ISPServisleri = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor1_UcretsizServisler = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor1_CepTelefonu = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor1_Milletlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor1_Sehirlerarasi = New System.Windows.Forms.CheckBox
        Me.chk_Hatlar_Rapor1_Sehirici = New System.Windows.Forms.CheckBox
        Me.btn_Hatlar_Rapor1_RaporAl = New System.Windows.Forms.Button
        Me.grb_Hatlar_Rapor1_TarihAraligi = New System.Windows.Forms.GroupBox
        Me.dtp_Hatlar_Rapor1_Tarih2 = New System.Windows.Forms.DateTimePicker
        Me.dtp_Hatlar_Rapor1_Tarih1 = New System.Windows.Forms.DateTimePicker
        Me.lbl_Hatlar_SM01 = New System.Windows.Forms.Label
        Me.lbl_Hatlar_SM_Top = New System.Windows.Forms.Label
        Me.pnl_Head = New System.Windows.Forms.Panel
        Me.lbl_HeadText = New System.Windows.Forms.Label
        Me.pic_HeadRight = New System.Windows.Forms.PictureBox
        Me.pic_HeadMid = New System.Windows.Forms.PictureBox
        Me.pic_HeadLeft = New System.Windows.Forms.PictureBox
        Me.pnl_InfoBar = New System.Windows.Forms.Panel
        Me.pnl_LeftIconMenu = New System.Windows.Forms.Panel
        Me.pnl_IconsSplitter6 = New System.Windows.Forms.Panel
        Me.pnl_IconsSplitter5 = New System.Windows.Forms.Panel
        Me.pnl_IconsSplitter4 = New System.Windows.Forms.Panel
        Me.pnl_IconsSplitter3 = New System.Windows.Forms.Panel
        Me.pnl_IconsSplitter2 = New System.Windows.Forms.Panel
        Me.pnl_IconsSplitter1 = New System.Windows.Forms.Panel
        Me.lbl_ScrollUp = New System.Windows.Forms.Label
        Me.pnl_ScrollArea = New System.Windows.Forms.Panel
        Me.pnl_Icons = New System.Windows.Forms.Panel
        Me.lbl_LM_KullaniciKodlari = New System.Windows.Forms.Label
        Me.lbl_LM_OperatorSecici = New System.Windows.Forms.Label
        Me.lbl_LM_Telekomlar = New System.Windows.Forms.Label
        Me.lbl_LM_Rehber = New System.Windows.Forms.Label
        Me.lbl_LM_Hatlar = New System.Windows.Forms.Label
        Me.lbl_LM_Dahililer = New System.Windows.Forms.Label
        Me.lbl_LM_Kullanicilar = New System.Windows.Forms.Label
        Me.lbl_LM_Departmanlar = New System.Windows.Forms.Label
        Me.lbl_LM_Genel = New System.Windows.Forms.Label
        Me.lbl_ScrollDown = New System.Windows.Forms.Label
        Me.pnl_SubMenu = New System.Windows.Forms.Panel
        Me.pic_SubMenuSeperator2 = New System.Windows.Forms.PictureBox
        Me.pnl_SubMenuArea4 = New System.Windows.Forms.Panel
        Me.pic_Icons_UcretlendirmeAraci = New System.Windows.Forms.PictureBox
        Me.pic_Icons_YedeklemeAraci = New System.Windows.Forms.PictureBox
        Me.pic_SubMenuSeperator3 = New System.Windows.Forms.PictureBox
        Me.pic_SubMenuRight = New System.Windows.Forms.PictureBox
        Me.pnl_SubMenuArea3 = New System.Windows.Forms.Panel
        Me.pic_Icons_GorusmeListesi = New System.Windows.Forms.PictureBox
        Me.pnl_SubMenuArea2 = New System.Windows.Forms.Panel
        Me.pic_Icons_DepartmanTanimla = New System.Windows.Forms.PictureBox
        Me.pic_Icons_KullaniciTanimla = New System.Windows.Forms.PictureBox
        Me.pic_Icons_DahiliTanimla = New System.Windows.Forms.PictureBox
        Me.pic_Icons_AccountCodeTanimla = New System.Windows.Forms.PictureBox
        Me.pic_Icons_HatTanimla = New System.Windows.Forms.PictureBox
        Me.pic_SubMenuSeperator1 = New System.Windows.Forms.PictureBox
        Me.pnl_SubMenuArea1 = New System.Windows.Forms.Panel
        Me.pic_SubMenuLeft = New System.Windows.Forms.PictureBox
        Me.pnl_Tabs = New System.Windows.Forms.Panel
        Me.lbl_TM_KullaniciKodlari = New System.Windows.Forms.Label
        Me.lbl_TM_OperatorSecici = New System.Windows.Forms.Label
        Me.lbl_TM_Telekomlar = New System.Windows.Forms.Label
        Me.lbl_TM_Rehber = New System.Windows.Forms.Label
        Me.pic_TabEnd = New System.Windows.Forms.PictureBox
        Me.pic_TabTile = New System.Windows.Forms.PictureBox
        Me.lbl_TM_Hatlar = New System.Windows.Forms.Label
        Me.lbl_TM_Dahililer = New System.Windows.Forms.Label
        Me.lbl_TM_Kullanicilar = New System.Windows.Forms.Label
        Me.lbl_TM_Departmanlar = New System.Windows.Forms.Label
        Me.lbl_TM_Genel = New System.Windows.Forms.Label
        Me.spl_Horizontal = New System.Windows.Forms.Splitter
        Me.pnl_Banner = New System.Windows.Forms.Panel
        Me.lbl_Banner = New System.Windows.Forms.Label
        Me.pic_BannerLogo = New System.Windows.Forms.PictureBox
        Me.pnl_Menu = New System.Windows.Forms.Panel
        Me.lbl_MM_Help = New System.Windows.Forms.Label
        Me.lbl_MM_Options = New System.Windows.Forms.Label
        Me.lbl_MM_View = New System.Windows.Forms.Label
        Me.lbl_MM_Tools = New System.Windows.Forms.Label
        Me.lbl_MM_Calls = New System.Windows.Forms.Label
        Me.lbl_MM_Definitions = New System.Windows.Forms.Label
        Me.lbl_MM_File = New System.Windows.Forms.Label
        Me.pnl_Spacer = New System.Windows.Forms.Panel
        Me.ctm_SM_File = New System.Windows.Forms.ContextMenu
        Me.mni_Quit = New System.Windows.Forms.MenuItem
        Me.mni_SwitchView = New System.Windows.Forms.MenuItem
        Me.ctm_SM_View = New System.Windows.Forms.ContextMenu
        Me.tmr_Scroll = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_MenuOpenClose_Genel = New System.Windows.Forms.Timer(Me.components)
        Me.ctm_Genel_Rapor = New System.Windows.Forms.ContextMenu
        Me.tmr_Scroll2 = New System.Windows.Forms.Timer(Me.components)
        Me.ttp_ShortDesc = New System.Windows.Forms.ToolTip(Me.components)
        Me.ctm_Departmanlar_Rapor = New System.Windows.Forms.ContextMenu
        Me.tmr_MenuOpenClose_Departmanlar = New System.Windows.Forms.Timer(Me.components)
        Me.ctm_Kullanicilar_Rapor = New System.Windows.Forms.ContextMenu
        Me.tmr_MenuOpenClose_Kullanicilar = New System.Windows.Forms.Timer(Me.components)
        Me.ctm_Dahililer_Rapor = New System.Windows.Forms.ContextMenu
        Me.tmr_MenuOpenClose_Dahililer = New System.Windows.Forms.Timer(Me.components)
        Me.tmr_MenuOpenClose_Hatlar = New System.Windows.Forms.Timer(Me.components)
        Me.ctm_Hatlar_Rapor = New System.Windows.Forms.ContextMenu
        Me.ofd_ExcelFileSelector = New System.Windows.Forms.OpenFileDialog
        Me.ctm_SM_Help = New System.Windows.Forms.ContextMenu
        Me.mni_Help = New System.Windows.Forms.MenuItem
        Me.mni_Dummy2 = New System.Windows.Forms.MenuItem
        Me.mni_About = New System.Windows.Forms.MenuItem
        Me.mni_Dummy3 = New System.Windows.Forms.MenuItem
        Me.mni_CheckForUpdates = New System.Windows.Forms.MenuItem
        Me.ctm_SM_Definitions = New System.Windows.Forms.ContextMenu
        Me.mni_DahiliTanimlama = New System.Windows.Forms.MenuItem
        Me.mni_AccountCodeTanimlama = New System.Windows.Forms.MenuItem
        Me.mni_KullaniciTanimlama = New System.Windows.Forms.MenuItem
        Me.mni_DepartmanTanimlama = New System.Windows.Forms.MenuItem
        Me.mni_HatTanimlama = New System.Windows.Forms.MenuItem
        Me.ctm_SM_Calls = New System.Windows.Forms.ContextMenu
        Me.mni_GorusmeListesi = New System.Windows.Forms.MenuItem
        Me.ctm_SM_Options = New System.Windows.Forms.ContextMenu
        Me.mni_DilSecimi = New System.Windows.Forms.MenuItem
        Me.mni_Dummy1 = New System.Windows.Forms.MenuItem
        Me.mni_FirmaAyarlari = New System.Windows.Forms.MenuItem
        Me.mni_AramaYonuAyarlari = New System.Windows.Forms.MenuItem
        Me.mni_MobilKonfigurasyonu = New System.Windows.Forms.MenuItem
        Me.mni_SifreDegistirme = New System.Windows.Forms.MenuItem
        Me.hlp_Provider = New System.Windows.Forms.HelpProvider
        Me.ctm_SM_Tools = New System.Windows.Forms.ContextMenu
        Me.mni_YedeklemeAraci = New System.Windows.Forms.MenuItem
        Me.mni_UcretlendirmeAraci = New System.Windows.Forms.MenuItem
        Me.tmr_GuncellemeKontrol = New System.Windows.Forms.Timer(Me.components)
        Me.ctm_KullaniciKodlari_Rapor = New System.Windows.Forms.ContextMenu
        Me.tmr_MenuOpenClose_KullaniciKodlari = New System.Windows.Forms.Timer(Me.components)
        Me.ctm_HM_Edit = New System.Windows.Forms.ContextMenu
        Me.mni_New = New System.Windows.Forms.MenuItem
        Me.mni_New_NewOperator = New System.Windows.Forms.MenuItem
        Me.mni_New_NewTariff = New System.Windows.Forms.MenuItem
        Me.mni_New_NewPrefix = New System.Windows.Forms.MenuItem
        Me.mni_Edit = New System.Windows.Forms.MenuItem
        Me.mni_Delete = New System.Windows.Forms.MenuItem
        Me.ctm_HM_Grid = New System.Windows.Forms.ContextMenu
        Me.mni_AddNewRow = New System.Windows.Forms.MenuItem
        Me.pnl_Main.SuspendLayout()
        Me.pnl_Telekomlar.SuspendLayout()
        Me.pnl_OperatorEditor.SuspendLayout()
        Me.pnl_OperatorEditor_Yonler.SuspendLayout()
        CType(Me.grdPrefix, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_OperatorEditor_Yardim.SuspendLayout()
        Me.pnl_OperatorEditor_Takvim.SuspendLayout()
        CType(Me.grdDates, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Dahililer.SuspendLayout()
        Me.pnl_Dahililer_SlideMenu.SuspendLayout()
        Me.pnl_Dahililer_SM04.SuspendLayout()
        Me.grb_Dahililer_Rapor4_Dahililer.SuspendLayout()
        Me.grb_Dahililer_Rapor4_AramaYonu.SuspendLayout()
        Me.grb_Dahililer_Rapor4_TarihAraligi.SuspendLayout()
        Me.pnl_Dahililer_SM03.SuspendLayout()
        Me.grb_Dahililer_Rapor3_Dahililer.SuspendLayout()
        Me.grb_Dahililer_Rapor3_AramaYonu.SuspendLayout()
        Me.grb_Dahililer_Rapor3_AramaTipi.SuspendLayout()
        Me.grb_Dahililer_Rapor3_TarihAraligi.SuspendLayout()
        Me.pnl_Dahililer_SM02.SuspendLayout()
        Me.grb_Dahililer_Rapor2_Dahililer.SuspendLayout()
        Me.grb_Dahililer_Rapor2_AramaYonu.SuspendLayout()
        Me.grb_Dahililer_Rapor2_AramaTipi.SuspendLayout()
        Me.grb_Dahililer_Rapor2_TarihAraligi.SuspendLayout()
        Me.pnl_Dahililer_SM01.SuspendLayout()
        Me.grb_Dahililer_Rapor1_Dahililer.SuspendLayout()
        Me.grb_Dahililer_Rapor1_AramaYonu.SuspendLayout()
        Me.grb_Dahililer_Rapor1_AramaTipi.SuspendLayout()
        Me.grb_Dahililer_Rapor1_TarihAraligi.SuspendLayout()
        Me.pnl_KullaniciKodlari.SuspendLayout()
        Me.pnl_KullaniciKodlari_SlideMenu.SuspendLayout()
        Me.pnl_KullaniciKodlari_SM04.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor4_KullaniciKodlari.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor4_AramaYonu.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor4_TarihAraligi.SuspendLayout()
        Me.pnl_KullaniciKodlari_SM03.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor3_KullaniciKodlari.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor3_AramaYonu.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor3_AramaTipi.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor3_TarihAraligi.SuspendLayout()
        Me.pnl_KullaniciKodlari_SM02.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor2_KullaniciKodlari.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor2_TarihAraligi.SuspendLayout()
        Me.pnl_KullaniciKodlari_SM01.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.SuspendLayout()
        Me.grb_KullaniciKodlari_Rapor1_TarihAraligi.SuspendLayout()
        Me.pnl_OperatorSecici.SuspendLayout()
        Me.pnl_Rehber.SuspendLayout()
        Me.pnl_Rehber_Tab.SuspendLayout()
        Me.pnl_Rehber_Arama.SuspendLayout()
        Me.Panel49.SuspendLayout()
        Me.pnl_Rehber_YeniKayit.SuspendLayout()
        CType(Me.dtg_Rehber_YeniKayit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Rehber_Listele.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.pnl_Departmanlar.SuspendLayout()
        Me.pnl_Departmanlar_Top.SuspendLayout()
        Me.pnl_Departmanlar_DepartmanBorder.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.pnl_Departmanlar_DepartmanInfoArea.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.pnl_Departmanlar_SlideMenu.SuspendLayout()
        Me.pnl_Departmanlar_SM06.SuspendLayout()
        Me.grb_Departmanlar_Rapor6_Departmanlar.SuspendLayout()
        Me.grb_Departmanlar_Rapor6_AramaYonu.SuspendLayout()
        Me.grb_Departmanlar_Rapor6_TarihAraligi.SuspendLayout()
        Me.pnl_Departmanlar_SM05.SuspendLayout()
        Me.grb_Departmanlar_Rapor5_Departmanlar.SuspendLayout()
        Me.grb_Departmanlar_Rapor5_AramaAdedi.SuspendLayout()
        Me.grb_Departmanlar_Rapor5_AramaYonu.SuspendLayout()
        Me.grb_Departmanlar_Rapor5_AramaTipi.SuspendLayout()
        Me.grb_Departmanlar_Rapor5_TarihAraligi.SuspendLayout()
        Me.pnl_Departmanlar_SM04.SuspendLayout()
        Me.grb_Departmanlar_Rapor4_Departmanlar.SuspendLayout()
        Me.grb_Departmanlar_Rapor4_AramaAdedi.SuspendLayout()
        Me.grb_Departmanlar_Rapor4_AramaYonu.SuspendLayout()
        Me.grb_Departmanlar_Rapor4_AramaTipi.SuspendLayout()
        Me.grb_Departmanlar_Rapor4_TarihAraligi.SuspendLayout()
        Me.pnl_Departmanlar_SM03.SuspendLayout()
        Me.grb_Departmanlar_Rapor3_Departmanlar.SuspendLayout()
        Me.grb_Departmanlar_Rapor3_AramaYonu.SuspendLayout()
        Me.grb_Departmanlar_Rapor3_AramaTipi.SuspendLayout()
        Me.grb_Departmanlar_Rapor3_TarihAraligi.SuspendLayout()
        Me.pnl_Departmanlar_SM02.SuspendLayout()
        Me.grb_Departmanlar_Rapor2_Departmanlar.SuspendLayout()
        Me.grb_Departmanlar_Rapor2_AramaYonu.SuspendLayout()
        Me.grb_Departmanlar_Rapor2_AramaTipi.SuspendLayout()
        Me.grb_Departmanlar_Rapor2_TarihAraligi.SuspendLayout()
        Me.pnl_Departmanlar_SM01.SuspendLayout()
        Me.grb_Departmanlar_Rapor1_Departmanlar.SuspendLayout()
        Me.grb_Departmanlar_Rapor1_AramaYonu.SuspendLayout()
        Me.grb_Departmanlar_Rapor1_AramaTipi.SuspendLayout()
        Me.grb_Departmanlar_Rapor1_TarihAraligi.SuspendLayout()
        Me.pnl_Genel.SuspendLayout()
        Me.pnl_Genel_Top.SuspendLayout()
        Me.pnl_Genel_GenelBorder.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.pnl_Genel_GenelInfoArea.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel37.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.pnl_Genel_DepartmanBorder.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.pnl_Genel_DepartmanInfoArea.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel43.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel48.SuspendLayout()
        Me.pnl_Genel_KullaniciBorder.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.pnl_Genel_KullaniciInfoArea.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.pnl_Genel_SlideMenu.SuspendLayout()
        Me.pnl_Genel_SM11.SuspendLayout()
        Me.grb_Rapor11_AramaYonu.SuspendLayout()
        Me.grb_Rapor11_TarihAraligi.SuspendLayout()
        Me.pnl_Genel_SM10.SuspendLayout()
        Me.grb_Rapor10_AramaYonu.SuspendLayout()
        Me.grb_Rapor10_TarihAraligi.SuspendLayout()
        Me.pnl_Genel_SM09.SuspendLayout()
        Me.grb_Rapor9_AramaYonu.SuspendLayout()
        Me.grb_Rapor9_TarihAraligi.SuspendLayout()
        Me.pnl_Genel_SM08.SuspendLayout()
        Me.grb_Rapor8_AramaYonu.SuspendLayout()
        Me.grb_Rapor8_TarihAraligi.SuspendLayout()
        Me.pnl_Genel_SM07.SuspendLayout()
        Me.grb_Rapor7_AramaYonu.SuspendLayout()
        Me.grb_Rapor7_AramaTipi.SuspendLayout()
        Me.grb_Rapor7_TarihAraligi.SuspendLayout()
        Me.pnl_Genel_SM06.SuspendLayout()
        Me.grb_Rapor6_AramaYonu.SuspendLayout()
        Me.grb_Rapor6_AramaTipi.SuspendLayout()
        Me.grb_Rapor6_TarihAraligi.SuspendLayout()
        Me.pnl_Genel_SM05.SuspendLayout()
        Me.grb_Rapor5_AramaAdedi.SuspendLayout()
        Me.grb_Rapor5_AramaYonu.SuspendLayout()
        Me.grb_Rapor5_AramaTipi.SuspendLayout()
        Me.grb_Rapor5_TarihAraligi.SuspendLayout()
        Me.pnl_Genel_SM04.SuspendLayout()
        Me.grb_Rapor4_AramaAdedi.SuspendLayout()
        Me.grb_Rapor4_AramaYonu.SuspendLayout()
        Me.grb_Rapor4_AramaTipi.SuspendLayout()
        Me.grb_Rapor4_TarihAraligi.SuspendLayout()
        Me.pnl_Genel_SM03.SuspendLayout()
        Me.grb_Rapor3_AramaYonu.SuspendLayout()
        Me.grb_Rapor3_AramaTipi.SuspendLayout()
        Me.grb_Rapor3_TarihAraligi.SuspendLayout()
        Me.pnl_Genel_SM02.SuspendLayout()
        Me.grb_Rapor2_AramaYonu.SuspendLayout()
        Me.grb_Rapor2_AramaTipi.SuspendLayout()
        Me.grb_Rapor2_TarihAraligi.SuspendLayout()
        Me.pnl_Genel_SM01.SuspendLayout()
        Me.grb_Rapor1_AramaYonu.SuspendLayout()
        Me.grb_Rapor1_AramaTipi.SuspendLayout()
        Me.grb_Rapor1_TarihAraligi.SuspendLayout()
        Me.pnl_Kullanicilar.SuspendLayout()
        Me.pnl_Kullanicilar_Top.SuspendLayout()
        Me.pnl_Kullanicilar_KullaniciBorder.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.pnl_Kullanicilar_KullaniciInfoArea.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.pnl_Kullanicilar_SlideMenu.SuspendLayout()
        Me.pnl_Kullanicilar_SM04.SuspendLayout()
        Me.grb_Kullanicilar_Rapor4_Kullanicilar.SuspendLayout()
        Me.grb_Kullanicilar_Rapor4_AramaYonu.SuspendLayout()
        Me.grb_Kullanicilar_Rapor4_TarihAraligi.SuspendLayout()
        Me.pnl_Kullanicilar_SM03.SuspendLayout()
        Me.grb_Kullanicilar_Rapor3_Kullanicilar.SuspendLayout()
        Me.grb_Kullanicilar_Rapor3_AramaYonu.SuspendLayout()
        Me.grb_Kullanicilar_Rapor3_AramaTipi.SuspendLayout()
        Me.grb_Kullanicilar_Rapor3_TarihAraligi.SuspendLayout()
        Me.pnl_Kullanicilar_SM02.SuspendLayout()
        Me.grb_Kullanicilar_Rapor2_Kullanicilar.SuspendLayout()
        Me.grb_Kullanicilar_Rapor2_AramaYonu.SuspendLayout()
        Me.grb_Kullanicilar_Rapor2_AramaTipi.SuspendLayout()
        Me.grb_Kullanicilar_Rapor2_TarihAraligi.SuspendLayout()
        Me.pnl_Kullanicilar_SM01.SuspendLayout()
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.SuspendLayout()
        Me.grb_Kullanicilar_Rapor1_AramaYonu.SuspendLayout()
        Me.grb_Kullanicilar_Rapor1_AramaTipi.SuspendLayout()
        Me.grb_Kullanicilar_Rapor1_TarihAraligi.SuspendLayout()
        Me.pnl_Hatlar.SuspendLayout()
        Me.pnl_Hatlar_Top.SuspendLayout()
        Me.pnl_Hatlar_HatBorder.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.pnl_Hatlar_HatInfoArea.SuspendLayout()
        Me.Panel50.SuspendLayout()
        Me.Panel51.SuspendLayout()
        Me.Panel54.SuspendLayout()
        Me.Panel56.SuspendLayout()
        Me.pnl_Hatlar_SlideMenu.SuspendLayout()
        Me.pnl_Hatlar_SM04.SuspendLayout()
        Me.grb_Hatlar_Rapor4_Hatlar.SuspendLayout()
        Me.grb_Hatlar_Rapor4_AramaYonu.SuspendLayout()
        Me.grb_Hatlar_Rapor4_TarihAraligi.SuspendLayout()
        Me.pnl_Hatlar_SM03.SuspendLayout()
        Me.grb_Hatlar_Rapor3_Hatlar.SuspendLayout()
        Me.grb_Hatlar_Rapor3_AramaYonu.SuspendLayout()
        Me.grb_Hatlar_Rapor3_AramaTipi.SuspendLayout()
        Me.grb_Hatlar_Rapor3_TarihAraligi.SuspendLayout()
        Me.pnl_Hatlar_SM02.SuspendLayout()
        Me.grb_Hatlar_Rapor2_Hatlar.SuspendLayout()
        Me.grb_Hatlar_Rapor2_AramaYonu.SuspendLayout()
        Me.grb_Hatlar_Rapor2_AramaTipi.SuspendLayout()
        Me.grb_Hatlar_Rapor2_TarihAraligi.SuspendLayout()
        Me.pnl_Hatlar_SM01.SuspendLayout()
        Me.grb_Hatlar_Rapor1_Hatlar.SuspendLayout()
        Me.grb_Hatlar_Rapor1_AramaYonu.SuspendLayout()
        Me.grb_Hatlar_Rapor1_AramaTipi.SuspendLayout()
        Me.grb_Hatlar_Rapor1_TarihAraligi.SuspendLayout()
        Me.pnl_Head.SuspendLayout()
        Me.pnl_LeftIconMenu.SuspendLayout()
        Me.pnl_ScrollArea.SuspendLayout()
        Me.pnl_Icons.SuspendLayout()
        Me.pnl_SubMenu.SuspendLayout()
        Me.pnl_SubMenuArea4.SuspendLayout()
        Me.pnl_SubMenuArea3.SuspendLayout()
        Me.pnl_SubMenuArea2.SuspendLayout()
        Me.pnl_Tabs.SuspendLayout()
        Me.pnl_Banner.SuspendLayout()
        Me.pnl_Menu.SuspendLayout()
        Me.SuspendLayout()
        '
        'lbl_Caption
        '
        Me.lbl_Caption.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Caption.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Caption.Location = New System.Drawing.Point(8, 4)
        Me.lbl_Caption.Name = "lbl_Caption"
        Me.lbl_Caption.Size = New System.Drawing.Size(664, 24)
        Me.lbl_Caption.TabIndex = 0
        Me.lbl_Caption.Text = " SolbeLor"
        Me.lbl_Caption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_WndClose
        '
        Me.lbl_WndClose.BackColor = System.Drawing.Color.Transparent
        Me.lbl_WndClose.Location = New System.Drawing.Point(736, 5)
        Me.lbl_WndClose.Name = "lbl_WndClose"
        Me.lbl_WndClose.Size = New System.Drawing.Size(21, 21)
        Me.lbl_WndClose.TabIndex = 3
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_WndClose, "Kapat")
        '
        'lbl_WndMaximizeExSize
        '
        Me.lbl_WndMaximizeExSize.BackColor = System.Drawing.Color.Transparent
        Me.lbl_WndMaximizeExSize.Location = New System.Drawing.Point(708, 5)
        Me.lbl_WndMaximizeExSize.Name = "lbl_WndMaximizeExSize"
        Me.lbl_WndMaximizeExSize.Size = New System.Drawing.Size(21, 21)
        Me.lbl_WndMaximizeExSize.TabIndex = 4
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_WndMaximizeExSize, "Tam Ekran/Eski Boyut")
        '
        'lbl_WndMinimize
        '
        Me.lbl_WndMinimize.BackColor = System.Drawing.Color.Transparent
        Me.lbl_WndMinimize.Location = New System.Drawing.Point(682, 5)
        Me.lbl_WndMinimize.Name = "lbl_WndMinimize"
        Me.lbl_WndMinimize.Size = New System.Drawing.Size(21, 21)
        Me.lbl_WndMinimize.TabIndex = 5
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_WndMinimize, "Simge Durumuna Küçült")
        '
        'lbl_Corner
        '
        Me.lbl_Corner.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbl_Corner.BackColor = System.Drawing.Color.Transparent
        Me.lbl_Corner.Cursor = System.Windows.Forms.Cursors.SizeNWSE
        Me.lbl_Corner.Image = CType(resources.GetObject("lbl_Corner.Image"), System.Drawing.Image)
        Me.lbl_Corner.Location = New System.Drawing.Point(748, 856)
        Me.lbl_Corner.Name = "lbl_Corner"
        Me.lbl_Corner.Size = New System.Drawing.Size(20, 20)
        Me.lbl_Corner.TabIndex = 1
        '
        'pnl_Main
        '
        Me.pnl_Main.BackColor = System.Drawing.Color.FromArgb(CType(227, Byte), CType(227, Byte), CType(227, Byte))
        Me.pnl_Main.Controls.Add(Me.pnl_Telekomlar)
        Me.pnl_Main.Controls.Add(Me.pnl_Dahililer)
        Me.pnl_Main.Controls.Add(Me.pnl_KullaniciKodlari)
        Me.pnl_Main.Controls.Add(Me.pnl_OperatorSecici)
        Me.pnl_Main.Controls.Add(Me.pnl_Rehber)
        Me.pnl_Main.Controls.Add(Me.pnl_Departmanlar)
        Me.pnl_Main.Controls.Add(Me.pnl_Genel)
        Me.pnl_Main.Controls.Add(Me.pnl_Kullanicilar)
        Me.pnl_Main.Controls.Add(Me.pnl_Hatlar)
        Me.pnl_Main.Controls.Add(Me.pnl_Head)
        Me.pnl_Main.Controls.Add(Me.pnl_InfoBar)
        Me.pnl_Main.Controls.Add(Me.pnl_LeftIconMenu)
        Me.pnl_Main.Controls.Add(Me.pnl_SubMenu)
        Me.pnl_Main.Controls.Add(Me.pnl_Tabs)
        Me.pnl_Main.Controls.Add(Me.spl_Horizontal)
        Me.pnl_Main.Controls.Add(Me.pnl_Banner)
        Me.pnl_Main.Controls.Add(Me.pnl_Menu)
        Me.pnl_Main.Location = New System.Drawing.Point(16, 32)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(736, 828)
        Me.pnl_Main.TabIndex = 8
        '
        'pnl_Telekomlar
        '
        Me.pnl_Telekomlar.AutoScroll = True
        Me.pnl_Telekomlar.AutoScrollMinSize = New System.Drawing.Size(700, 5000)
        Me.pnl_Telekomlar.BackColor = System.Drawing.Color.White
        Me.pnl_Telekomlar.Controls.Add(Me.pnl_OperatorEditor)
        Me.pnl_Telekomlar.Location = New System.Drawing.Point(120, 228)
        Me.pnl_Telekomlar.Name = "pnl_Telekomlar"
        Me.pnl_Telekomlar.Size = New System.Drawing.Size(608, 408)
        Me.pnl_Telekomlar.TabIndex = 33
        Me.pnl_Telekomlar.Tag = "Telekomlar"
        '
        'pnl_OperatorEditor
        '
        Me.pnl_OperatorEditor.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.pnl_OperatorEditor.Controls.Add(Me.lbl_OperatorEditor_Bolum)
        Me.pnl_OperatorEditor.Controls.Add(Me.tvOperator)
        Me.pnl_OperatorEditor.Controls.Add(Me.lbl_OperatorEditor_Operatorler)
        Me.pnl_OperatorEditor.Controls.Add(Me.pnl_OperatorEditor_Yonler)
        Me.pnl_OperatorEditor.Controls.Add(Me.pnl_OperatorEditor_Yardim)
        Me.pnl_OperatorEditor.Controls.Add(Me.pnl_OperatorEditor_Takvim)
        Me.pnl_OperatorEditor.Location = New System.Drawing.Point(12, 12)
        Me.pnl_OperatorEditor.Name = "pnl_OperatorEditor"
        Me.pnl_OperatorEditor.Size = New System.Drawing.Size(624, 368)
        Me.pnl_OperatorEditor.TabIndex = 0
        '
        'lbl_OperatorEditor_Bolum
        '
        Me.lbl_OperatorEditor_Bolum.Location = New System.Drawing.Point(192, 12)
        Me.lbl_OperatorEditor_Bolum.Name = "lbl_OperatorEditor_Bolum"
        Me.lbl_OperatorEditor_Bolum.Size = New System.Drawing.Size(352, 20)
        Me.lbl_OperatorEditor_Bolum.TabIndex = 2
        Me.lbl_OperatorEditor_Bolum.Text = "Yardım"
        '
        'tvOperator
        '
        Me.tvOperator.FullRowSelect = True
        Me.tvOperator.HideSelection = False
        Me.tvOperator.ImageIndex = -1
        Me.tvOperator.Location = New System.Drawing.Point(12, 32)
        Me.tvOperator.Name = "tvOperator"
        Me.tvOperator.SelectedImageIndex = -1
        Me.tvOperator.Size = New System.Drawing.Size(176, 308)
        Me.tvOperator.TabIndex = 1
        '
        'lbl_OperatorEditor_Operatorler
        '
        Me.lbl_OperatorEditor_Operatorler.Location = New System.Drawing.Point(12, 12)
        Me.lbl_OperatorEditor_Operatorler.Name = "lbl_OperatorEditor_Operatorler"
        Me.lbl_OperatorEditor_Operatorler.Size = New System.Drawing.Size(176, 20)
        Me.lbl_OperatorEditor_Operatorler.TabIndex = 0
        Me.lbl_OperatorEditor_Operatorler.Text = "Operatörler"
        '
        'pnl_OperatorEditor_Yonler
        '
        Me.pnl_OperatorEditor_Yonler.Controls.Add(Me.lblInsertHelp)
        Me.pnl_OperatorEditor_Yonler.Controls.Add(Me.cmdSave)
        Me.pnl_OperatorEditor_Yonler.Controls.Add(Me.cmdImport)
        Me.pnl_OperatorEditor_Yonler.Controls.Add(Me.cmdInsert)
        Me.pnl_OperatorEditor_Yonler.Controls.Add(Me.grdPrefix)
        Me.pnl_OperatorEditor_Yonler.Location = New System.Drawing.Point(192, 32)
        Me.pnl_OperatorEditor_Yonler.Name = "pnl_OperatorEditor_Yonler"
        Me.pnl_OperatorEditor_Yonler.Size = New System.Drawing.Size(428, 336)
        Me.pnl_OperatorEditor_Yonler.TabIndex = 5
        '
        'lblInsertHelp
        '
        Me.lblInsertHelp.Font = New System.Drawing.Font("Times New Roman", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblInsertHelp.Location = New System.Drawing.Point(12, 316)
        Me.lblInsertHelp.Name = "lblInsertHelp"
        Me.lblInsertHelp.Size = New System.Drawing.Size(396, 16)
        Me.lblInsertHelp.TabIndex = 13
        Me.lblInsertHelp.Text = "* Satır eklemek için Insert tuşunu kullanın"
        '
        'cmdSave
        '
        Me.cmdSave.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.cmdSave.Location = New System.Drawing.Point(288, 296)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(132, 20)
        Me.cmdSave.TabIndex = 12
        Me.cmdSave.Text = "Değişiklikleri Kaydet"
        '
        'cmdImport
        '
        Me.cmdImport.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.cmdImport.Location = New System.Drawing.Point(140, 296)
        Me.cmdImport.Name = "cmdImport"
        Me.cmdImport.Size = New System.Drawing.Size(124, 20)
        Me.cmdImport.TabIndex = 11
        Me.cmdImport.Text = "Dosyadan Al"
        Me.cmdImport.Visible = False
        '
        'cmdInsert
        '
        Me.cmdInsert.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.cmdInsert.Location = New System.Drawing.Point(12, 296)
        Me.cmdInsert.Name = "cmdInsert"
        Me.cmdInsert.Size = New System.Drawing.Size(128, 20)
        Me.cmdInsert.TabIndex = 10
        Me.cmdInsert.Text = "Yeni Satır Ekle"
        '
        'grdPrefix
        '
        Me.grdPrefix.ContainingControl = Me
        Me.grdPrefix.Location = New System.Drawing.Point(8, 8)
        Me.grdPrefix.Name = "grdPrefix"
        Me.grdPrefix.OcxState = CType(resources.GetObject("grdPrefix.OcxState"), System.Windows.Forms.AxHost.State)
        Me.grdPrefix.Size = New System.Drawing.Size(412, 284)
        Me.grdPrefix.TabIndex = 0
        '
        'pnl_OperatorEditor_Yardim
        '
        Me.pnl_OperatorEditor_Yardim.Controls.Add(Me.lblHelpText)
        Me.pnl_OperatorEditor_Yardim.Location = New System.Drawing.Point(192, 32)
        Me.pnl_OperatorEditor_Yardim.Name = "pnl_OperatorEditor_Yardim"
        Me.pnl_OperatorEditor_Yardim.Size = New System.Drawing.Size(428, 336)
        Me.pnl_OperatorEditor_Yardim.TabIndex = 3
        '
        'lblHelpText
        '
        Me.lblHelpText.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblHelpText.Location = New System.Drawing.Point(40, 60)
        Me.lblHelpText.Name = "lblHelpText"
        Me.lblHelpText.Size = New System.Drawing.Size(352, 196)
        Me.lblHelpText.TabIndex = 0
        '
        'pnl_OperatorEditor_Takvim
        '
        Me.pnl_OperatorEditor_Takvim.Controls.Add(Me.chkContinuous)
        Me.pnl_OperatorEditor_Takvim.Controls.Add(Me.cmdApply)
        Me.pnl_OperatorEditor_Takvim.Controls.Add(Me.cmdDeleteAll)
        Me.pnl_OperatorEditor_Takvim.Controls.Add(Me.cmbPrefixDesc)
        Me.pnl_OperatorEditor_Takvim.Controls.Add(Me.lblLongDate)
        Me.pnl_OperatorEditor_Takvim.Controls.Add(Me.grdDates)
        Me.pnl_OperatorEditor_Takvim.Controls.Add(Me.dtpDate)
        Me.pnl_OperatorEditor_Takvim.Location = New System.Drawing.Point(192, 32)
        Me.pnl_OperatorEditor_Takvim.Name = "pnl_OperatorEditor_Takvim"
        Me.pnl_OperatorEditor_Takvim.Size = New System.Drawing.Size(428, 336)
        Me.pnl_OperatorEditor_Takvim.TabIndex = 4
        '
        'chkContinuous
        '
        Me.chkContinuous.Location = New System.Drawing.Point(136, 310)
        Me.chkContinuous.Name = "chkContinuous"
        Me.chkContinuous.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chkContinuous.Size = New System.Drawing.Size(168, 20)
        Me.chkContinuous.TabIndex = 11
        Me.chkContinuous.Text = "Devamlı"
        Me.chkContinuous.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmdApply
        '
        Me.cmdApply.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.cmdApply.Location = New System.Drawing.Point(312, 312)
        Me.cmdApply.Name = "cmdApply"
        Me.cmdApply.Size = New System.Drawing.Size(108, 20)
        Me.cmdApply.TabIndex = 10
        Me.cmdApply.Text = "Uygula"
        '
        'cmdDeleteAll
        '
        Me.cmdDeleteAll.BackColor = System.Drawing.Color.FromArgb(CType(195, Byte), CType(201, Byte), CType(222, Byte))
        Me.cmdDeleteAll.Location = New System.Drawing.Point(12, 312)
        Me.cmdDeleteAll.Name = "cmdDeleteAll"
        Me.cmdDeleteAll.Size = New System.Drawing.Size(108, 20)
        Me.cmdDeleteAll.TabIndex = 9
        Me.cmdDeleteAll.Text = "Tümünü Sil"
        '
        'cmbPrefixDesc
        '
        Me.cmbPrefixDesc.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrefixDesc.Location = New System.Drawing.Point(196, 288)
        Me.cmbPrefixDesc.Name = "cmbPrefixDesc"
        Me.cmbPrefixDesc.Size = New System.Drawing.Size(224, 21)
        Me.cmbPrefixDesc.TabIndex = 3
        '
        'lblLongDate
        '
        Me.lblLongDate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblLongDate.Location = New System.Drawing.Point(12, 288)
        Me.lblLongDate.Name = "lblLongDate"
        Me.lblLongDate.Size = New System.Drawing.Size(176, 20)
        Me.lblLongDate.TabIndex = 2
        '
        'grdDates
        '
        Me.grdDates.ContainingControl = Me
        Me.grdDates.Location = New System.Drawing.Point(16, 48)
        Me.grdDates.Name = "grdDates"
        Me.grdDates.OcxState = CType(resources.GetObject("grdDates.OcxState"), System.Windows.Forms.AxHost.State)
        Me.grdDates.Size = New System.Drawing.Size(404, 236)
        Me.grdDates.TabIndex = 1
        '
        'dtpDate
        '
        Me.dtpDate.CustomFormat = "MMMM yyyy"
        Me.dtpDate.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.dtpDate.Location = New System.Drawing.Point(16, 16)
        Me.dtpDate.Name = "dtpDate"
        Me.dtpDate.ShowUpDown = True
        Me.dtpDate.Size = New System.Drawing.Size(116, 20)
        Me.dtpDate.TabIndex = 0
        '
        'pnl_Dahililer
        '
        Me.pnl_Dahililer.AutoScroll = True
        Me.pnl_Dahililer.AutoScrollMinSize = New System.Drawing.Size(700, 5000)
        Me.pnl_Dahililer.BackColor = System.Drawing.Color.White
    End Sub

End Class
