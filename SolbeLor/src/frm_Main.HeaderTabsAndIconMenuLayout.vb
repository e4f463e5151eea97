#Region "Imports"

Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports Microsoft.VisualBasic.Compatibility
Imports System.Security.Cryptography
Imports System.Convert
Imports Microsoft
Imports EasyLicense1
Imports System.Data.Odbc
Imports RensaNix

#End Region

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart15()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        '
        'chk_Hatlar_Rapor1_ISPServisleri
        '
        Me.chk_Hatlar_Rapor1_ISPServisleri.Name = "chk_Hatlar_Rapor1_ISPServisleri"
        Me.chk_Hatlar_Rapor1_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor1_ISPServisleri.TabIndex = 5
        Me.chk_Hatlar_Rapor1_ISPServisleri.Text = "ISP Servisleri"
        '
        'chk_Hatlar_Rapor1_UcretsizServisler
        '
        Me.chk_Hatlar_Rapor1_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Hatlar_Rapor1_UcretsizServisler.Name = "chk_Hatlar_Rapor1_UcretsizServisler"
        Me.chk_Hatlar_Rapor1_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor1_UcretsizServisler.TabIndex = 4
        Me.chk_Hatlar_Rapor1_UcretsizServisler.Text = "Ücretsiz Servisler"
        '
        'chk_Hatlar_Rapor1_CepTelefonu
        '
        Me.chk_Hatlar_Rapor1_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Hatlar_Rapor1_CepTelefonu.Name = "chk_Hatlar_Rapor1_CepTelefonu"
        Me.chk_Hatlar_Rapor1_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor1_CepTelefonu.TabIndex = 3
        Me.chk_Hatlar_Rapor1_CepTelefonu.Text = "Cep Telefonu"
        '
        'chk_Hatlar_Rapor1_Milletlerarasi
        '
        Me.chk_Hatlar_Rapor1_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Hatlar_Rapor1_Milletlerarasi.Name = "chk_Hatlar_Rapor1_Milletlerarasi"
        Me.chk_Hatlar_Rapor1_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor1_Milletlerarasi.TabIndex = 2
        Me.chk_Hatlar_Rapor1_Milletlerarasi.Text = "Milletlerarası"
        '
        'chk_Hatlar_Rapor1_Sehirlerarasi
        '
        Me.chk_Hatlar_Rapor1_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Hatlar_Rapor1_Sehirlerarasi.Name = "chk_Hatlar_Rapor1_Sehirlerarasi"
        Me.chk_Hatlar_Rapor1_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor1_Sehirlerarasi.TabIndex = 1
        Me.chk_Hatlar_Rapor1_Sehirlerarasi.Text = "Şehirlerarası"
        '
        'chk_Hatlar_Rapor1_Sehirici
        '
        Me.chk_Hatlar_Rapor1_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Hatlar_Rapor1_Sehirici.Name = "chk_Hatlar_Rapor1_Sehirici"
        Me.chk_Hatlar_Rapor1_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor1_Sehirici.TabIndex = 0
        Me.chk_Hatlar_Rapor1_Sehirici.Text = "Şehiriçi"
        '
        'btn_Hatlar_Rapor1_RaporAl
        '
        Me.btn_Hatlar_Rapor1_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Hatlar_Rapor1_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Hatlar_Rapor1_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Hatlar_Rapor1_RaporAl.Location = New System.Drawing.Point(60, 432)
        Me.btn_Hatlar_Rapor1_RaporAl.Name = "btn_Hatlar_Rapor1_RaporAl"
        Me.btn_Hatlar_Rapor1_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Hatlar_Rapor1_RaporAl.TabIndex = 2
        Me.btn_Hatlar_Rapor1_RaporAl.Text = "Raporu Hazırla"
        '
        'grb_Hatlar_Rapor1_TarihAraligi
        '
        Me.grb_Hatlar_Rapor1_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor1_TarihAraligi.Controls.Add(Me.dtp_Hatlar_Rapor1_Tarih2)
        Me.grb_Hatlar_Rapor1_TarihAraligi.Controls.Add(Me.dtp_Hatlar_Rapor1_Tarih1)
        Me.grb_Hatlar_Rapor1_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Hatlar_Rapor1_TarihAraligi.Name = "grb_Hatlar_Rapor1_TarihAraligi"
        Me.grb_Hatlar_Rapor1_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Hatlar_Rapor1_TarihAraligi.TabIndex = 0
        Me.grb_Hatlar_Rapor1_TarihAraligi.TabStop = False
        Me.grb_Hatlar_Rapor1_TarihAraligi.Text = "Tarih Aralığı"
        '
        'dtp_Hatlar_Rapor1_Tarih2
        '
        Me.dtp_Hatlar_Rapor1_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Hatlar_Rapor1_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Hatlar_Rapor1_Tarih2.Name = "dtp_Hatlar_Rapor1_Tarih2"
        Me.dtp_Hatlar_Rapor1_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Hatlar_Rapor1_Tarih2.TabIndex = 1
        '
        'dtp_Hatlar_Rapor1_Tarih1
        '
        Me.dtp_Hatlar_Rapor1_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Hatlar_Rapor1_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Hatlar_Rapor1_Tarih1.Name = "dtp_Hatlar_Rapor1_Tarih1"
        Me.dtp_Hatlar_Rapor1_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Hatlar_Rapor1_Tarih1.TabIndex = 0
        '
        'lbl_Hatlar_SM01
        '
        Me.lbl_Hatlar_SM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Hatlar_SM01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Hatlar_SM01.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Hatlar_SM01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_SM01.ForeColor = System.Drawing.Color.White
        Me.lbl_Hatlar_SM01.Image = CType(resources.GetObject("lbl_Hatlar_SM01.Image"), Global.System.Drawing.Image)
        Me.lbl_Hatlar_SM01.Location = New System.Drawing.Point(0, 13)
        Me.lbl_Hatlar_SM01.Name = "lbl_Hatlar_SM01"
        Me.lbl_Hatlar_SM01.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Hatlar_SM01.TabIndex = 61
        Me.lbl_Hatlar_SM01.Tag = "1"
        Me.lbl_Hatlar_SM01.Text = " Ücret Raporu"
        Me.lbl_Hatlar_SM01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_Hatlar_SM_Top
        '
        Me.lbl_Hatlar_SM_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Hatlar_SM_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Hatlar_SM_Top.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_SM_Top.ForeColor = System.Drawing.Color.White
        Me.lbl_Hatlar_SM_Top.Image = CType(resources.GetObject("lbl_Hatlar_SM_Top.Image"), Global.System.Drawing.Image)
        Me.lbl_Hatlar_SM_Top.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Hatlar_SM_Top.Name = "lbl_Hatlar_SM_Top"
        Me.lbl_Hatlar_SM_Top.Size = New System.Drawing.Size(180, 13)
        Me.lbl_Hatlar_SM_Top.TabIndex = 60
        Me.lbl_Hatlar_SM_Top.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnl_Head
        '
        Me.pnl_Head.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.pnl_Head.Controls.Add(Me.lbl_HeadText)
        Me.pnl_Head.Controls.Add(Me.pic_HeadRight)
        Me.pnl_Head.Controls.Add(Me.pic_HeadMid)
        Me.pnl_Head.Controls.Add(Me.pic_HeadLeft)
        Me.pnl_Head.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Head.Location = New System.Drawing.Point(118, 163)
        Me.pnl_Head.Name = "pnl_Head"
        Me.pnl_Head.Size = New System.Drawing.Size(618, 55)
        Me.pnl_Head.TabIndex = 13
        '
        'lbl_HeadText
        '
        Me.lbl_HeadText.BackColor = System.Drawing.Color.White
        Me.lbl_HeadText.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_HeadText.Location = New System.Drawing.Point(0, 27)
        Me.lbl_HeadText.Name = "lbl_HeadText"
        Me.lbl_HeadText.Size = New System.Drawing.Size(148, 28)
        Me.lbl_HeadText.TabIndex = 16
        Me.lbl_HeadText.Text = "Genel"
        Me.lbl_HeadText.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'pic_HeadRight
        '
        Me.pic_HeadRight.Dock = System.Windows.Forms.DockStyle.Left
        Me.pic_HeadRight.Image = CType(resources.GetObject("pic_HeadRight.Image"), Global.System.Drawing.Image)
        Me.pic_HeadRight.Location = New System.Drawing.Point(190, 0)
        Me.pic_HeadRight.Name = "pic_HeadRight"
        Me.pic_HeadRight.Size = New System.Drawing.Size(473, 55)
        Me.pic_HeadRight.TabIndex = 2
        Me.pic_HeadRight.TabStop = False
        '
        'pic_HeadMid
        '
        Me.pic_HeadMid.BackgroundImage = CType(resources.GetObject("pic_HeadMid.BackgroundImage"), Global.System.Drawing.Image)
        Me.pic_HeadMid.Dock = System.Windows.Forms.DockStyle.Left
        Me.pic_HeadMid.Location = New System.Drawing.Point(180, 0)
        Me.pic_HeadMid.Name = "pic_HeadMid"
        Me.pic_HeadMid.Size = New System.Drawing.Size(10, 55)
        Me.pic_HeadMid.TabIndex = 1
        Me.pic_HeadMid.TabStop = False
        '
        'pic_HeadLeft
        '
        Me.pic_HeadLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pic_HeadLeft.Image = CType(resources.GetObject("pic_HeadLeft.Image"), Global.System.Drawing.Image)
        Me.pic_HeadLeft.Location = New System.Drawing.Point(0, 0)
        Me.pic_HeadLeft.Name = "pic_HeadLeft"
        Me.pic_HeadLeft.Size = New System.Drawing.Size(180, 55)
        Me.pic_HeadLeft.TabIndex = 0
        Me.pic_HeadLeft.TabStop = False
        '
        'pnl_InfoBar
        '
        Me.pnl_InfoBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.pnl_InfoBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_InfoBar.Location = New System.Drawing.Point(118, 788)
        Me.pnl_InfoBar.Name = "pnl_InfoBar"
        Me.pnl_InfoBar.Size = New System.Drawing.Size(618, 40)
        Me.pnl_InfoBar.TabIndex = 11
        '
        'pnl_LeftIconMenu
        '
        Me.pnl_LeftIconMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.pnl_LeftIconMenu.Controls.Add(Me.pnl_IconsSplitter6)
        Me.pnl_LeftIconMenu.Controls.Add(Me.pnl_IconsSplitter5)
        Me.pnl_LeftIconMenu.Controls.Add(Me.pnl_IconsSplitter4)
        Me.pnl_LeftIconMenu.Controls.Add(Me.pnl_IconsSplitter3)
        Me.pnl_LeftIconMenu.Controls.Add(Me.pnl_IconsSplitter2)
        Me.pnl_LeftIconMenu.Controls.Add(Me.pnl_IconsSplitter1)
        Me.pnl_LeftIconMenu.Controls.Add(Me.lbl_ScrollUp)
        Me.pnl_LeftIconMenu.Controls.Add(Me.pnl_ScrollArea)
        Me.pnl_LeftIconMenu.Controls.Add(Me.lbl_ScrollDown)
        Me.pnl_LeftIconMenu.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_LeftIconMenu.Location = New System.Drawing.Point(0, 163)
        Me.pnl_LeftIconMenu.Name = "pnl_LeftIconMenu"
        Me.pnl_LeftIconMenu.Size = New System.Drawing.Size(118, 665)
        Me.pnl_LeftIconMenu.TabIndex = 12
        '
        'pnl_IconsSplitter6
        '
        Me.pnl_IconsSplitter6.BackColor = System.Drawing.Color.FromArgb(CType(CType(110, Byte), Integer), CType(CType(110, Byte), Integer), CType(CType(108, Byte), Integer))
        Me.pnl_IconsSplitter6.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_IconsSplitter6.Location = New System.Drawing.Point(112, 0)
        Me.pnl_IconsSplitter6.Name = "pnl_IconsSplitter6"
        Me.pnl_IconsSplitter6.Size = New System.Drawing.Size(1, 665)
        Me.pnl_IconsSplitter6.TabIndex = 6
        '
        'pnl_IconsSplitter5
        '
        Me.pnl_IconsSplitter5.BackColor = System.Drawing.Color.FromArgb(CType(CType(134, Byte), Integer), CType(CType(133, Byte), Integer), CType(CType(132, Byte), Integer))
        Me.pnl_IconsSplitter5.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_IconsSplitter5.Location = New System.Drawing.Point(113, 0)
        Me.pnl_IconsSplitter5.Name = "pnl_IconsSplitter5"
        Me.pnl_IconsSplitter5.Size = New System.Drawing.Size(1, 665)
        Me.pnl_IconsSplitter5.TabIndex = 5
        '
        'pnl_IconsSplitter4
        '
        Me.pnl_IconsSplitter4.BackColor = System.Drawing.Color.FromArgb(CType(CType(156, Byte), Integer), CType(CType(156, Byte), Integer), CType(CType(154, Byte), Integer))
        Me.pnl_IconsSplitter4.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_IconsSplitter4.Location = New System.Drawing.Point(114, 0)
        Me.pnl_IconsSplitter4.Name = "pnl_IconsSplitter4"
        Me.pnl_IconsSplitter4.Size = New System.Drawing.Size(1, 665)
        Me.pnl_IconsSplitter4.TabIndex = 4
        '
        'pnl_IconsSplitter3
        '
        Me.pnl_IconsSplitter3.BackColor = System.Drawing.Color.FromArgb(CType(CType(175, Byte), Integer), CType(CType(175, Byte), Integer), CType(CType(174, Byte), Integer))
        Me.pnl_IconsSplitter3.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_IconsSplitter3.Location = New System.Drawing.Point(115, 0)
        Me.pnl_IconsSplitter3.Name = "pnl_IconsSplitter3"
        Me.pnl_IconsSplitter3.Size = New System.Drawing.Size(1, 665)
        Me.pnl_IconsSplitter3.TabIndex = 3
        '
        'pnl_IconsSplitter2
        '
        Me.pnl_IconsSplitter2.BackColor = System.Drawing.Color.FromArgb(CType(CType(186, Byte), Integer), CType(CType(185, Byte), Integer), CType(CType(184, Byte), Integer))
        Me.pnl_IconsSplitter2.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_IconsSplitter2.Location = New System.Drawing.Point(116, 0)
        Me.pnl_IconsSplitter2.Name = "pnl_IconsSplitter2"
        Me.pnl_IconsSplitter2.Size = New System.Drawing.Size(1, 665)
        Me.pnl_IconsSplitter2.TabIndex = 2
        '
        'pnl_IconsSplitter1
        '
        Me.pnl_IconsSplitter1.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnl_IconsSplitter1.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_IconsSplitter1.Location = New System.Drawing.Point(117, 0)
        Me.pnl_IconsSplitter1.Name = "pnl_IconsSplitter1"
        Me.pnl_IconsSplitter1.Size = New System.Drawing.Size(1, 665)
        Me.pnl_IconsSplitter1.TabIndex = 1
        '
        'lbl_ScrollUp
        '
        Me.lbl_ScrollUp.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.lbl_ScrollUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_ScrollUp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_ScrollUp.ForeColor = System.Drawing.Color.White
        Me.lbl_ScrollUp.Image = CType(resources.GetObject("lbl_ScrollUp.Image"), Global.System.Drawing.Image)
        Me.lbl_ScrollUp.Location = New System.Drawing.Point(0, 0)
        Me.lbl_ScrollUp.Name = "lbl_ScrollUp"
        Me.lbl_ScrollUp.Size = New System.Drawing.Size(112, 26)
        Me.lbl_ScrollUp.TabIndex = 7
        Me.lbl_ScrollUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_ScrollArea
        '
        Me.pnl_ScrollArea.Controls.Add(Me.pnl_Icons)
        Me.pnl_ScrollArea.Location = New System.Drawing.Point(0, 20)
        Me.pnl_ScrollArea.Name = "pnl_ScrollArea"
        Me.pnl_ScrollArea.Size = New System.Drawing.Size(112, 543)
        Me.pnl_ScrollArea.TabIndex = 13
        '
        'pnl_Icons
        '
        Me.pnl_Icons.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.pnl_Icons.Controls.Add(Me.lbl_LM_KullaniciKodlari)
        Me.pnl_Icons.Controls.Add(Me.lbl_LM_OperatorSecici)
        Me.pnl_Icons.Controls.Add(Me.lbl_LM_Telekomlar)
        Me.pnl_Icons.Controls.Add(Me.lbl_LM_Rehber)
        Me.pnl_Icons.Controls.Add(Me.lbl_LM_Hatlar)
        Me.pnl_Icons.Controls.Add(Me.lbl_LM_Dahililer)
        Me.pnl_Icons.Controls.Add(Me.lbl_LM_Kullanicilar)
        Me.pnl_Icons.Controls.Add(Me.lbl_LM_Departmanlar)
        Me.pnl_Icons.Controls.Add(Me.lbl_LM_Genel)
        Me.pnl_Icons.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Icons.Name = "pnl_Icons"
        Me.pnl_Icons.Size = New System.Drawing.Size(112, 810)
        Me.pnl_Icons.TabIndex = 0
        '
        'lbl_LM_KullaniciKodlari
        '
        Me.lbl_LM_KullaniciKodlari.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_LM_KullaniciKodlari.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_LM_KullaniciKodlari.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_LM_KullaniciKodlari.Image = CType(resources.GetObject("lbl_LM_KullaniciKodlari.Image"), Global.System.Drawing.Image)
        Me.lbl_LM_KullaniciKodlari.Location = New System.Drawing.Point(0, 360)
        Me.lbl_LM_KullaniciKodlari.Name = "lbl_LM_KullaniciKodlari"
        Me.lbl_LM_KullaniciKodlari.Size = New System.Drawing.Size(112, 90)
        Me.lbl_LM_KullaniciKodlari.TabIndex = 16
        Me.lbl_LM_KullaniciKodlari.Tag = "9"
        Me.lbl_LM_KullaniciKodlari.Text = "Kullanıcı Kodları"
        Me.lbl_LM_KullaniciKodlari.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_LM_KullaniciKodlari, "Kullanıcı Kodları")
        '
        'lbl_LM_OperatorSecici
        '
        Me.lbl_LM_OperatorSecici.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_LM_OperatorSecici.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_LM_OperatorSecici.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_LM_OperatorSecici.Image = CType(resources.GetObject("lbl_LM_OperatorSecici.Image"), Global.System.Drawing.Image)
        Me.lbl_LM_OperatorSecici.Location = New System.Drawing.Point(0, 720)
        Me.lbl_LM_OperatorSecici.Name = "lbl_LM_OperatorSecici"
        Me.lbl_LM_OperatorSecici.Size = New System.Drawing.Size(112, 90)
        Me.lbl_LM_OperatorSecici.TabIndex = 15
        Me.lbl_LM_OperatorSecici.Tag = "8"
        Me.lbl_LM_OperatorSecici.Text = "Telekom Analizi"
        Me.lbl_LM_OperatorSecici.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_LM_OperatorSecici, "Telekom Analizi")
        '
        'lbl_LM_Telekomlar
        '
        Me.lbl_LM_Telekomlar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_LM_Telekomlar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_LM_Telekomlar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_LM_Telekomlar.Image = CType(resources.GetObject("lbl_LM_Telekomlar.Image"), Global.System.Drawing.Image)
        Me.lbl_LM_Telekomlar.Location = New System.Drawing.Point(0, 630)
        Me.lbl_LM_Telekomlar.Name = "lbl_LM_Telekomlar"
        Me.lbl_LM_Telekomlar.Size = New System.Drawing.Size(112, 90)
        Me.lbl_LM_Telekomlar.TabIndex = 14
        Me.lbl_LM_Telekomlar.Tag = "7"
        Me.lbl_LM_Telekomlar.Text = "Telekomlar"
        Me.lbl_LM_Telekomlar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_LM_Telekomlar, "Telekomlar")
        '
        'lbl_LM_Rehber
        '
        Me.lbl_LM_Rehber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_LM_Rehber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_LM_Rehber.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_LM_Rehber.Image = CType(resources.GetObject("lbl_LM_Rehber.Image"), Global.System.Drawing.Image)
        Me.lbl_LM_Rehber.Location = New System.Drawing.Point(0, 540)
        Me.lbl_LM_Rehber.Name = "lbl_LM_Rehber"
        Me.lbl_LM_Rehber.Size = New System.Drawing.Size(112, 90)
        Me.lbl_LM_Rehber.TabIndex = 13
        Me.lbl_LM_Rehber.Tag = "6"
        Me.lbl_LM_Rehber.Text = "Rehber"
        Me.lbl_LM_Rehber.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_LM_Rehber, "Rehber")
        '
        'lbl_LM_Hatlar
        '
        Me.lbl_LM_Hatlar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_LM_Hatlar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_LM_Hatlar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_LM_Hatlar.Image = CType(resources.GetObject("lbl_LM_Hatlar.Image"), Global.System.Drawing.Image)
        Me.lbl_LM_Hatlar.Location = New System.Drawing.Point(0, 450)
        Me.lbl_LM_Hatlar.Name = "lbl_LM_Hatlar"
        Me.lbl_LM_Hatlar.Size = New System.Drawing.Size(112, 90)
        Me.lbl_LM_Hatlar.TabIndex = 12
        Me.lbl_LM_Hatlar.Tag = "5"
        Me.lbl_LM_Hatlar.Text = "Hatlar"
        Me.lbl_LM_Hatlar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_LM_Hatlar, "Hatlar")
        '
        'lbl_LM_Dahililer
        '
        Me.lbl_LM_Dahililer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_LM_Dahililer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_LM_Dahililer.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_LM_Dahililer.Image = CType(resources.GetObject("lbl_LM_Dahililer.Image"), Global.System.Drawing.Image)
        Me.lbl_LM_Dahililer.Location = New System.Drawing.Point(0, 270)
        Me.lbl_LM_Dahililer.Name = "lbl_LM_Dahililer"
        Me.lbl_LM_Dahililer.Size = New System.Drawing.Size(112, 90)
        Me.lbl_LM_Dahililer.TabIndex = 11
        Me.lbl_LM_Dahililer.Tag = "4"
        Me.lbl_LM_Dahililer.Text = "Dahililer"
        Me.lbl_LM_Dahililer.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_LM_Dahililer, "Dahililer")
        '
        'lbl_LM_Kullanicilar
        '
        Me.lbl_LM_Kullanicilar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_LM_Kullanicilar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_LM_Kullanicilar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_LM_Kullanicilar.Image = CType(resources.GetObject("lbl_LM_Kullanicilar.Image"), Global.System.Drawing.Image)
        Me.lbl_LM_Kullanicilar.Location = New System.Drawing.Point(0, 180)
        Me.lbl_LM_Kullanicilar.Name = "lbl_LM_Kullanicilar"
        Me.lbl_LM_Kullanicilar.Size = New System.Drawing.Size(112, 90)
        Me.lbl_LM_Kullanicilar.TabIndex = 10
        Me.lbl_LM_Kullanicilar.Tag = "3"
        Me.lbl_LM_Kullanicilar.Text = "Kullanıcılar"
        Me.lbl_LM_Kullanicilar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_LM_Kullanicilar, "Kullanıcılar")
        '
        'lbl_LM_Departmanlar
        '
        Me.lbl_LM_Departmanlar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_LM_Departmanlar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_LM_Departmanlar.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_LM_Departmanlar.Image = CType(resources.GetObject("lbl_LM_Departmanlar.Image"), Global.System.Drawing.Image)
        Me.lbl_LM_Departmanlar.Location = New System.Drawing.Point(0, 90)
        Me.lbl_LM_Departmanlar.Name = "lbl_LM_Departmanlar"
        Me.lbl_LM_Departmanlar.Size = New System.Drawing.Size(112, 90)
        Me.lbl_LM_Departmanlar.TabIndex = 9
        Me.lbl_LM_Departmanlar.Tag = "2"
        Me.lbl_LM_Departmanlar.Text = "Departmanlar"
        Me.lbl_LM_Departmanlar.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_LM_Departmanlar, "Departmanlar")
        '
        'lbl_LM_Genel
        '
        Me.lbl_LM_Genel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_LM_Genel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_LM_Genel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_LM_Genel.Image = CType(resources.GetObject("lbl_LM_Genel.Image"), Global.System.Drawing.Image)
        Me.lbl_LM_Genel.Location = New System.Drawing.Point(0, 0)
        Me.lbl_LM_Genel.Name = "lbl_LM_Genel"
        Me.lbl_LM_Genel.Size = New System.Drawing.Size(112, 90)
        Me.lbl_LM_Genel.TabIndex = 8
        Me.lbl_LM_Genel.Tag = "1"
        Me.lbl_LM_Genel.Text = "Genel"
        Me.lbl_LM_Genel.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ttp_ShortDesc.SetToolTip(Me.lbl_LM_Genel, "Genel")
        '
        'lbl_ScrollDown
        '
        Me.lbl_ScrollDown.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(177, Byte), Integer))
        Me.lbl_ScrollDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_ScrollDown.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_ScrollDown.ForeColor = System.Drawing.Color.White
        Me.lbl_ScrollDown.Image = CType(resources.GetObject("lbl_ScrollDown.Image"), Global.System.Drawing.Image)
        Me.lbl_ScrollDown.Location = New System.Drawing.Point(0, 564)
        Me.lbl_ScrollDown.Name = "lbl_ScrollDown"
        Me.lbl_ScrollDown.Size = New System.Drawing.Size(112, 26)
        Me.lbl_ScrollDown.TabIndex = 8
        Me.lbl_ScrollDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnl_SubMenu
        '
        Me.pnl_SubMenu.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_SubMenu.Controls.Add(Me.pic_SubMenuSeperator2)
        Me.pnl_SubMenu.Controls.Add(Me.pnl_SubMenuArea4)
        Me.pnl_SubMenu.Controls.Add(Me.pic_SubMenuSeperator3)
        Me.pnl_SubMenu.Controls.Add(Me.pic_SubMenuRight)
        Me.pnl_SubMenu.Controls.Add(Me.pnl_SubMenuArea3)
        Me.pnl_SubMenu.Controls.Add(Me.pnl_SubMenuArea2)
        Me.pnl_SubMenu.Controls.Add(Me.pic_SubMenuSeperator1)
        Me.pnl_SubMenu.Controls.Add(Me.pnl_SubMenuArea1)
        Me.pnl_SubMenu.Controls.Add(Me.pic_SubMenuLeft)
        Me.pnl_SubMenu.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_SubMenu.Location = New System.Drawing.Point(0, 129)
        Me.pnl_SubMenu.Name = "pnl_SubMenu"
        Me.pnl_SubMenu.Size = New System.Drawing.Size(736, 34)
        Me.pnl_SubMenu.TabIndex = 9
        '
        'pic_SubMenuSeperator2
        '
        Me.pic_SubMenuSeperator2.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pic_SubMenuSeperator2.BackgroundImage = CType(resources.GetObject("pic_SubMenuSeperator2.BackgroundImage"), Global.System.Drawing.Image)
        Me.pic_SubMenuSeperator2.Location = New System.Drawing.Point(328, 0)
        Me.pic_SubMenuSeperator2.Name = "pic_SubMenuSeperator2"
        Me.pic_SubMenuSeperator2.Size = New System.Drawing.Size(1, 34)
        Me.pic_SubMenuSeperator2.TabIndex = 32
        Me.pic_SubMenuSeperator2.TabStop = False
        '
        'pnl_SubMenuArea4
        '
        Me.pnl_SubMenuArea4.Controls.Add(Me.pic_Icons_UcretlendirmeAraci)
        Me.pnl_SubMenuArea4.Controls.Add(Me.pic_Icons_YedeklemeAraci)
        Me.pnl_SubMenuArea4.Location = New System.Drawing.Point(329, 0)
        Me.pnl_SubMenuArea4.Name = "pnl_SubMenuArea4"
        Me.pnl_SubMenuArea4.Size = New System.Drawing.Size(72, 34)
        Me.pnl_SubMenuArea4.TabIndex = 30
        '
        'pic_Icons_UcretlendirmeAraci
        '
        Me.pic_Icons_UcretlendirmeAraci.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Icons_UcretlendirmeAraci.Image = CType(resources.GetObject("pic_Icons_UcretlendirmeAraci.Image"), Global.System.Drawing.Image)
        Me.pic_Icons_UcretlendirmeAraci.Location = New System.Drawing.Point(36, 4)
        Me.pic_Icons_UcretlendirmeAraci.Name = "pic_Icons_UcretlendirmeAraci"
        Me.pic_Icons_UcretlendirmeAraci.Size = New System.Drawing.Size(26, 26)
        Me.pic_Icons_UcretlendirmeAraci.TabIndex = 2
        Me.pic_Icons_UcretlendirmeAraci.TabStop = False
        Me.ttp_ShortDesc.SetToolTip(Me.pic_Icons_UcretlendirmeAraci, "Ücretlendirme Aracı")
        '
        'pic_Icons_YedeklemeAraci
        '
        Me.pic_Icons_YedeklemeAraci.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Icons_YedeklemeAraci.Image = CType(resources.GetObject("pic_Icons_YedeklemeAraci.Image"), Global.System.Drawing.Image)
        Me.pic_Icons_YedeklemeAraci.Location = New System.Drawing.Point(4, 4)
        Me.pic_Icons_YedeklemeAraci.Name = "pic_Icons_YedeklemeAraci"
        Me.pic_Icons_YedeklemeAraci.Size = New System.Drawing.Size(26, 26)
        Me.pic_Icons_YedeklemeAraci.TabIndex = 1
        Me.pic_Icons_YedeklemeAraci.TabStop = False
        Me.ttp_ShortDesc.SetToolTip(Me.pic_Icons_YedeklemeAraci, "Yedekleme Aracı")
        '
        'pic_SubMenuSeperator3
        '
        Me.pic_SubMenuSeperator3.BackgroundImage = CType(resources.GetObject("pic_SubMenuSeperator3.BackgroundImage"), Global.System.Drawing.Image)
        Me.pic_SubMenuSeperator3.Location = New System.Drawing.Point(288, 0)
        Me.pic_SubMenuSeperator3.Name = "pic_SubMenuSeperator3"
        Me.pic_SubMenuSeperator3.Size = New System.Drawing.Size(1, 34)
        Me.pic_SubMenuSeperator3.TabIndex = 28
        Me.pic_SubMenuSeperator3.TabStop = False
        '
        'pic_SubMenuRight
        '
        Me.pic_SubMenuRight.BackgroundImage = CType(resources.GetObject("pic_SubMenuRight.BackgroundImage"), Global.System.Drawing.Image)
        Me.pic_SubMenuRight.Location = New System.Drawing.Point(734, 0)
        Me.pic_SubMenuRight.Name = "pic_SubMenuRight"
        Me.pic_SubMenuRight.Size = New System.Drawing.Size(2, 34)
        Me.pic_SubMenuRight.TabIndex = 6
        Me.pic_SubMenuRight.TabStop = False
        '
        'pnl_SubMenuArea3
        '
        Me.pnl_SubMenuArea3.Controls.Add(Me.pic_Icons_GorusmeListesi)
        Me.pnl_SubMenuArea3.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_SubMenuArea3.Location = New System.Drawing.Point(285, 0)
        Me.pnl_SubMenuArea3.Name = "pnl_SubMenuArea3"
        Me.pnl_SubMenuArea3.Size = New System.Drawing.Size(42, 34)
        Me.pnl_SubMenuArea3.TabIndex = 5
        '
        'pic_Icons_GorusmeListesi
        '
        Me.pic_Icons_GorusmeListesi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Icons_GorusmeListesi.Image = CType(resources.GetObject("pic_Icons_GorusmeListesi.Image"), Global.System.Drawing.Image)
        Me.pic_Icons_GorusmeListesi.Location = New System.Drawing.Point(8, 4)
        Me.pic_Icons_GorusmeListesi.Name = "pic_Icons_GorusmeListesi"
        Me.pic_Icons_GorusmeListesi.Size = New System.Drawing.Size(26, 26)
        Me.pic_Icons_GorusmeListesi.TabIndex = 1
        Me.pic_Icons_GorusmeListesi.TabStop = False
        Me.ttp_ShortDesc.SetToolTip(Me.pic_Icons_GorusmeListesi, "Görüşme Listeleme")
        '
        'pnl_SubMenuArea2
        '
        Me.pnl_SubMenuArea2.Controls.Add(Me.pic_Icons_DepartmanTanimla)
        Me.pnl_SubMenuArea2.Controls.Add(Me.pic_Icons_KullaniciTanimla)
        Me.pnl_SubMenuArea2.Controls.Add(Me.pic_Icons_DahiliTanimla)
        Me.pnl_SubMenuArea2.Controls.Add(Me.pic_Icons_AccountCodeTanimla)
        Me.pnl_SubMenuArea2.Controls.Add(Me.pic_Icons_HatTanimla)
        Me.pnl_SubMenuArea2.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_SubMenuArea2.Location = New System.Drawing.Point(113, 0)
        Me.pnl_SubMenuArea2.Name = "pnl_SubMenuArea2"
        Me.pnl_SubMenuArea2.Size = New System.Drawing.Size(172, 34)
        Me.pnl_SubMenuArea2.TabIndex = 3
        '
        'pic_Icons_DepartmanTanimla
        '
        Me.pic_Icons_DepartmanTanimla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Icons_DepartmanTanimla.Image = CType(resources.GetObject("pic_Icons_DepartmanTanimla.Image"), Global.System.Drawing.Image)
        Me.pic_Icons_DepartmanTanimla.Location = New System.Drawing.Point(100, 4)
        Me.pic_Icons_DepartmanTanimla.Name = "pic_Icons_DepartmanTanimla"
        Me.pic_Icons_DepartmanTanimla.Size = New System.Drawing.Size(26, 26)
        Me.pic_Icons_DepartmanTanimla.TabIndex = 2
        Me.pic_Icons_DepartmanTanimla.TabStop = False
        Me.ttp_ShortDesc.SetToolTip(Me.pic_Icons_DepartmanTanimla, "Departman Tanımlama")
        '
        'pic_Icons_KullaniciTanimla
        '
        Me.pic_Icons_KullaniciTanimla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Icons_KullaniciTanimla.Image = CType(resources.GetObject("pic_Icons_KullaniciTanimla.Image"), Global.System.Drawing.Image)
        Me.pic_Icons_KullaniciTanimla.Location = New System.Drawing.Point(36, 4)
        Me.pic_Icons_KullaniciTanimla.Name = "pic_Icons_KullaniciTanimla"
        Me.pic_Icons_KullaniciTanimla.Size = New System.Drawing.Size(26, 26)
        Me.pic_Icons_KullaniciTanimla.TabIndex = 1
        Me.pic_Icons_KullaniciTanimla.TabStop = False
        Me.ttp_ShortDesc.SetToolTip(Me.pic_Icons_KullaniciTanimla, "Kullanıcı Tanımlama")
        '
        'pic_Icons_DahiliTanimla
        '
        Me.pic_Icons_DahiliTanimla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Icons_DahiliTanimla.Image = CType(resources.GetObject("pic_Icons_DahiliTanimla.Image"), Global.System.Drawing.Image)
        Me.pic_Icons_DahiliTanimla.Location = New System.Drawing.Point(4, 4)
        Me.pic_Icons_DahiliTanimla.Name = "pic_Icons_DahiliTanimla"
        Me.pic_Icons_DahiliTanimla.Size = New System.Drawing.Size(26, 26)
        Me.pic_Icons_DahiliTanimla.TabIndex = 0
        Me.pic_Icons_DahiliTanimla.TabStop = False
        Me.ttp_ShortDesc.SetToolTip(Me.pic_Icons_DahiliTanimla, "Dahili Tanımlama")
        '
        'pic_Icons_AccountCodeTanimla
        '
        Me.pic_Icons_AccountCodeTanimla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Icons_AccountCodeTanimla.Image = CType(resources.GetObject("pic_Icons_AccountCodeTanimla.Image"), Global.System.Drawing.Image)
        Me.pic_Icons_AccountCodeTanimla.Location = New System.Drawing.Point(68, 4)
        Me.pic_Icons_AccountCodeTanimla.Name = "pic_Icons_AccountCodeTanimla"
        Me.pic_Icons_AccountCodeTanimla.Size = New System.Drawing.Size(26, 26)
        Me.pic_Icons_AccountCodeTanimla.TabIndex = 4
        Me.pic_Icons_AccountCodeTanimla.TabStop = False
        Me.ttp_ShortDesc.SetToolTip(Me.pic_Icons_AccountCodeTanimla, "Account Code Tanımlama")
        '
        'pic_Icons_HatTanimla
        '
        Me.pic_Icons_HatTanimla.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pic_Icons_HatTanimla.Image = CType(resources.GetObject("pic_Icons_HatTanimla.Image"), Global.System.Drawing.Image)
        Me.pic_Icons_HatTanimla.Location = New System.Drawing.Point(132, 4)
        Me.pic_Icons_HatTanimla.Name = "pic_Icons_HatTanimla"
        Me.pic_Icons_HatTanimla.Size = New System.Drawing.Size(26, 26)
        Me.pic_Icons_HatTanimla.TabIndex = 3
        Me.pic_Icons_HatTanimla.TabStop = False
        Me.ttp_ShortDesc.SetToolTip(Me.pic_Icons_HatTanimla, "Hat Tanımlama")
        '
        'pic_SubMenuSeperator1
        '
        Me.pic_SubMenuSeperator1.BackgroundImage = CType(resources.GetObject("pic_SubMenuSeperator1.BackgroundImage"), Global.System.Drawing.Image)
        Me.pic_SubMenuSeperator1.Dock = System.Windows.Forms.DockStyle.Left
        Me.pic_SubMenuSeperator1.Location = New System.Drawing.Point(112, 0)
        Me.pic_SubMenuSeperator1.Name = "pic_SubMenuSeperator1"
        Me.pic_SubMenuSeperator1.Size = New System.Drawing.Size(1, 34)
        Me.pic_SubMenuSeperator1.TabIndex = 2
        Me.pic_SubMenuSeperator1.TabStop = False
        '
        'pnl_SubMenuArea1
        '
        Me.pnl_SubMenuArea1.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl_SubMenuArea1.Location = New System.Drawing.Point(2, 0)
        Me.pnl_SubMenuArea1.Name = "pnl_SubMenuArea1"
        Me.pnl_SubMenuArea1.Size = New System.Drawing.Size(110, 34)
        Me.pnl_SubMenuArea1.TabIndex = 1
        '
        'pic_SubMenuLeft
        '
        Me.pic_SubMenuLeft.BackgroundImage = CType(resources.GetObject("pic_SubMenuLeft.BackgroundImage"), Global.System.Drawing.Image)
        Me.pic_SubMenuLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.pic_SubMenuLeft.Location = New System.Drawing.Point(0, 0)
        Me.pic_SubMenuLeft.Name = "pic_SubMenuLeft"
        Me.pic_SubMenuLeft.Size = New System.Drawing.Size(2, 34)
        Me.pic_SubMenuLeft.TabIndex = 0
        Me.pic_SubMenuLeft.TabStop = False
        '
        'pnl_Tabs
        '
        Me.pnl_Tabs.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Tabs.Controls.Add(Me.lbl_TM_KullaniciKodlari)
        Me.pnl_Tabs.Controls.Add(Me.lbl_TM_OperatorSecici)
        Me.pnl_Tabs.Controls.Add(Me.lbl_TM_Telekomlar)
        Me.pnl_Tabs.Controls.Add(Me.lbl_TM_Rehber)
        Me.pnl_Tabs.Controls.Add(Me.pic_TabEnd)
        Me.pnl_Tabs.Controls.Add(Me.pic_TabTile)
        Me.pnl_Tabs.Controls.Add(Me.lbl_TM_Hatlar)
        Me.pnl_Tabs.Controls.Add(Me.lbl_TM_Dahililer)
        Me.pnl_Tabs.Controls.Add(Me.lbl_TM_Kullanicilar)
        Me.pnl_Tabs.Controls.Add(Me.lbl_TM_Departmanlar)
        Me.pnl_Tabs.Controls.Add(Me.lbl_TM_Genel)
        Me.pnl_Tabs.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Tabs.Location = New System.Drawing.Point(0, 96)
        Me.pnl_Tabs.Name = "pnl_Tabs"
        Me.pnl_Tabs.Size = New System.Drawing.Size(736, 33)
        Me.pnl_Tabs.TabIndex = 8
        '
        'lbl_TM_KullaniciKodlari
        '
        Me.lbl_TM_KullaniciKodlari.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TM_KullaniciKodlari.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_TM_KullaniciKodlari.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_TM_KullaniciKodlari.Image = CType(resources.GetObject("lbl_TM_KullaniciKodlari.Image"), Global.System.Drawing.Image)
        Me.lbl_TM_KullaniciKodlari.Location = New System.Drawing.Point(368, 8)
        Me.lbl_TM_KullaniciKodlari.Name = "lbl_TM_KullaniciKodlari"
        Me.lbl_TM_KullaniciKodlari.Size = New System.Drawing.Size(92, 25)
        Me.lbl_TM_KullaniciKodlari.TabIndex = 10
        Me.lbl_TM_KullaniciKodlari.Tag = "9"
        Me.lbl_TM_KullaniciKodlari.Text = "Kullanıcı Kodu"
        Me.lbl_TM_KullaniciKodlari.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_TM_OperatorSecici
        '
        Me.lbl_TM_OperatorSecici.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TM_OperatorSecici.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_TM_OperatorSecici.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_TM_OperatorSecici.Image = CType(resources.GetObject("lbl_TM_OperatorSecici.Image"), Global.System.Drawing.Image)
        Me.lbl_TM_OperatorSecici.Location = New System.Drawing.Point(736, 8)
        Me.lbl_TM_OperatorSecici.Name = "lbl_TM_OperatorSecici"
        Me.lbl_TM_OperatorSecici.Size = New System.Drawing.Size(112, 25)
        Me.lbl_TM_OperatorSecici.TabIndex = 9
        Me.lbl_TM_OperatorSecici.Tag = "8"
        Me.lbl_TM_OperatorSecici.Text = "Operatör Seçici"
        Me.lbl_TM_OperatorSecici.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_TM_Telekomlar
        '
        Me.lbl_TM_Telekomlar.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TM_Telekomlar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_TM_Telekomlar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_TM_Telekomlar.Image = CType(resources.GetObject("lbl_TM_Telekomlar.Image"), Global.System.Drawing.Image)
        Me.lbl_TM_Telekomlar.Location = New System.Drawing.Point(644, 8)
        Me.lbl_TM_Telekomlar.Name = "lbl_TM_Telekomlar"
        Me.lbl_TM_Telekomlar.Size = New System.Drawing.Size(92, 25)
        Me.lbl_TM_Telekomlar.TabIndex = 8
        Me.lbl_TM_Telekomlar.Tag = "7"
        Me.lbl_TM_Telekomlar.Text = "Telekomlar"
        Me.lbl_TM_Telekomlar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_TM_Rehber
        '
        Me.lbl_TM_Rehber.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TM_Rehber.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_TM_Rehber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_TM_Rehber.Image = CType(resources.GetObject("lbl_TM_Rehber.Image"), Global.System.Drawing.Image)
        Me.lbl_TM_Rehber.Location = New System.Drawing.Point(552, 8)
        Me.lbl_TM_Rehber.Name = "lbl_TM_Rehber"
        Me.lbl_TM_Rehber.Size = New System.Drawing.Size(92, 25)
        Me.lbl_TM_Rehber.TabIndex = 7
        Me.lbl_TM_Rehber.Tag = "6"
        Me.lbl_TM_Rehber.Text = "Rehber"
        Me.lbl_TM_Rehber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_TabEnd
        '
        Me.pic_TabEnd.BackgroundImage = CType(resources.GetObject("pic_TabEnd.BackgroundImage"), Global.System.Drawing.Image)
        Me.pic_TabEnd.Location = New System.Drawing.Point(728, 8)
        Me.pic_TabEnd.Name = "pic_TabEnd"
        Me.pic_TabEnd.Size = New System.Drawing.Size(8, 25)
        Me.pic_TabEnd.TabIndex = 6
        Me.pic_TabEnd.TabStop = False
        '
        'pic_TabTile
        '
        Me.pic_TabTile.BackgroundImage = CType(resources.GetObject("pic_TabTile.BackgroundImage"), Global.System.Drawing.Image)
        Me.pic_TabTile.Location = New System.Drawing.Point(736, 8)
        Me.pic_TabTile.Name = "pic_TabTile"
        Me.pic_TabTile.Size = New System.Drawing.Size(84, 25)
        Me.pic_TabTile.TabIndex = 5
        Me.pic_TabTile.TabStop = False
        '
        'lbl_TM_Hatlar
        '
        Me.lbl_TM_Hatlar.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TM_Hatlar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_TM_Hatlar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_TM_Hatlar.Image = CType(resources.GetObject("lbl_TM_Hatlar.Image"), Global.System.Drawing.Image)
        Me.lbl_TM_Hatlar.Location = New System.Drawing.Point(460, 8)
        Me.lbl_TM_Hatlar.Name = "lbl_TM_Hatlar"
        Me.lbl_TM_Hatlar.Size = New System.Drawing.Size(92, 25)
        Me.lbl_TM_Hatlar.TabIndex = 4
        Me.lbl_TM_Hatlar.Tag = "5"
        Me.lbl_TM_Hatlar.Text = "Hatlar"
        Me.lbl_TM_Hatlar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_TM_Dahililer
        '
        Me.lbl_TM_Dahililer.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TM_Dahililer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_TM_Dahililer.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_TM_Dahililer.Image = CType(resources.GetObject("lbl_TM_Dahililer.Image"), Global.System.Drawing.Image)
        Me.lbl_TM_Dahililer.Location = New System.Drawing.Point(276, 8)
        Me.lbl_TM_Dahililer.Name = "lbl_TM_Dahililer"
        Me.lbl_TM_Dahililer.Size = New System.Drawing.Size(92, 25)
        Me.lbl_TM_Dahililer.TabIndex = 3
        Me.lbl_TM_Dahililer.Tag = "4"
        Me.lbl_TM_Dahililer.Text = "Dahililer"
        Me.lbl_TM_Dahililer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_TM_Kullanicilar
        '
        Me.lbl_TM_Kullanicilar.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TM_Kullanicilar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_TM_Kullanicilar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_TM_Kullanicilar.Image = CType(resources.GetObject("lbl_TM_Kullanicilar.Image"), Global.System.Drawing.Image)
        Me.lbl_TM_Kullanicilar.Location = New System.Drawing.Point(184, 8)
        Me.lbl_TM_Kullanicilar.Name = "lbl_TM_Kullanicilar"
        Me.lbl_TM_Kullanicilar.Size = New System.Drawing.Size(92, 25)
        Me.lbl_TM_Kullanicilar.TabIndex = 2
        Me.lbl_TM_Kullanicilar.Tag = "3"
        Me.lbl_TM_Kullanicilar.Text = "Kullanıcılar"
        Me.lbl_TM_Kullanicilar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_TM_Departmanlar
        '
        Me.lbl_TM_Departmanlar.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TM_Departmanlar.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_TM_Departmanlar.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_TM_Departmanlar.Image = CType(resources.GetObject("lbl_TM_Departmanlar.Image"), Global.System.Drawing.Image)
        Me.lbl_TM_Departmanlar.Location = New System.Drawing.Point(92, 8)
        Me.lbl_TM_Departmanlar.Name = "lbl_TM_Departmanlar"
        Me.lbl_TM_Departmanlar.Size = New System.Drawing.Size(92, 25)
        Me.lbl_TM_Departmanlar.TabIndex = 1
        Me.lbl_TM_Departmanlar.Tag = "2"
        Me.lbl_TM_Departmanlar.Text = "Departmanlar"
        Me.lbl_TM_Departmanlar.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_TM_Genel
        '
        Me.lbl_TM_Genel.BackColor = System.Drawing.Color.Transparent
        Me.lbl_TM_Genel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_TM_Genel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_TM_Genel.Image = CType(resources.GetObject("lbl_TM_Genel.Image"), Global.System.Drawing.Image)
        Me.lbl_TM_Genel.Location = New System.Drawing.Point(0, 8)
        Me.lbl_TM_Genel.Name = "lbl_TM_Genel"
        Me.lbl_TM_Genel.Size = New System.Drawing.Size(92, 25)
        Me.lbl_TM_Genel.TabIndex = 0
        Me.lbl_TM_Genel.Tag = "1"
        Me.lbl_TM_Genel.Text = "Genel"
        Me.lbl_TM_Genel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'spl_Horizontal
        '
        Me.spl_Horizontal.BackColor = System.Drawing.Color.FromArgb(CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.spl_Horizontal.Cursor = System.Windows.Forms.Cursors.HSplit
        Me.spl_Horizontal.Dock = System.Windows.Forms.DockStyle.Top
        Me.spl_Horizontal.Location = New System.Drawing.Point(0, 92)
        Me.spl_Horizontal.MinExtra = 0
        Me.spl_Horizontal.MinSize = 0
        Me.spl_Horizontal.Name = "spl_Horizontal"
        Me.spl_Horizontal.Size = New System.Drawing.Size(736, 4)
        Me.spl_Horizontal.TabIndex = 7
        Me.spl_Horizontal.TabStop = False
        '
        'pnl_Banner
        '
        Me.pnl_Banner.BackColor = System.Drawing.Color.White
        Me.pnl_Banner.Controls.Add(Me.lbl_Banner)
        Me.pnl_Banner.Controls.Add(Me.pic_BannerLogo)
        Me.pnl_Banner.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Banner.Location = New System.Drawing.Point(0, 22)
        Me.pnl_Banner.Name = "pnl_Banner"
        Me.pnl_Banner.Size = New System.Drawing.Size(736, cIntBannerHeight)
        Me.pnl_Banner.TabIndex = 6
        '
        'lbl_Banner
        '
        Me.lbl_Banner.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Banner.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lbl_Banner.Location = New System.Drawing.Point(304, 0)
        Me.lbl_Banner.Name = "lbl_Banner"
        Me.lbl_Banner.Size = New System.Drawing.Size(432, cIntBannerHeight)
        Me.lbl_Banner.TabIndex = 1
        Me.lbl_Banner.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'pic_BannerLogo
        '
        Me.pic_BannerLogo.Dock = System.Windows.Forms.DockStyle.Left
    End Sub

#End Region

End Class
