Option Strict Off
Option Explicit On

Imports CrystalDecisions.CrystalReports.Engine
Imports System.Resources

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart14()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        Me.lbl_Hatlar_SM_Dummy.ForeColor = System.Drawing.Color.White
        Me.lbl_Hatlar_SM_Dummy.Image = CType(resources.GetObject("lbl_Hatlar_SM_Dummy.Image"), System.Drawing.Image)
        Me.lbl_Hatlar_SM_Dummy.Location = New System.Drawing.Point(0, 1809)
        Me.lbl_Hatlar_SM_Dummy.Name = "lbl_Hatlar_SM_Dummy"
        Me.lbl_Hatlar_SM_Dummy.Size = New System.Drawing.Size(180, 27)
        Me.lbl_Hatlar_SM_Dummy.TabIndex = 80
        Me.lbl_Hatlar_SM_Dummy.Tag = ""
        Me.lbl_Hatlar_SM_Dummy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnl_Hatlar_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Hatlar_SM04.Controls.Add(Me.grb_Hatlar_Rapor4_Hatlar)
        Me.pnl_Hatlar_SM04.Controls.Add(Me.grb_Hatlar_Rapor4_AramaYonu)
        Me.pnl_Hatlar_SM04.Controls.Add(Me.grb_Hatlar_Rapor4_TarihAraligi)
        Me.pnl_Hatlar_SM04.Controls.Add(Me.btn_Hatlar_Rapor4_RaporAl)
        Me.pnl_Hatlar_SM04.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Hatlar_SM04.Location = New System.Drawing.Point(0, 1501)
        Me.pnl_Hatlar_SM04.Name = "pnl_Hatlar_SM04"
        Me.pnl_Hatlar_SM04.Size = New System.Drawing.Size(180, 308)
        Me.pnl_Hatlar_SM04.TabIndex = 73
        Me.grb_Hatlar_Rapor4_Hatlar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor4_Hatlar.Controls.Add(Me.llb_Hatlar_Rapor4_Temizle)
        Me.grb_Hatlar_Rapor4_Hatlar.Controls.Add(Me.lbl_Hatlar_Rapor4_Dummy)
        Me.grb_Hatlar_Rapor4_Hatlar.Controls.Add(Me.llb_Hatlar_Rapor4_TumunuSec)
        Me.grb_Hatlar_Rapor4_Hatlar.Controls.Add(Me.clb_Hatlar_Rapor4_Hatlar)
        Me.grb_Hatlar_Rapor4_Hatlar.Location = New System.Drawing.Point(8, 148)
        Me.grb_Hatlar_Rapor4_Hatlar.Name = "grb_Hatlar_Rapor4_Hatlar"
        Me.grb_Hatlar_Rapor4_Hatlar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Hatlar_Rapor4_Hatlar.TabIndex = 26
        Me.grb_Hatlar_Rapor4_Hatlar.TabStop = False
        Me.grb_Hatlar_Rapor4_Hatlar.Text = "Dış Hatlar"
        Me.llb_Hatlar_Rapor4_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Hatlar_Rapor4_Temizle.Name = "llb_Hatlar_Rapor4_Temizle"
        Me.llb_Hatlar_Rapor4_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Hatlar_Rapor4_Temizle.TabIndex = 3
        Me.llb_Hatlar_Rapor4_Temizle.TabStop = True
        Me.llb_Hatlar_Rapor4_Temizle.Text = "Temizle"
        Me.llb_Hatlar_Rapor4_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Hatlar_Rapor4_Dummy.AutoSize = True
        Me.lbl_Hatlar_Rapor4_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_Rapor4_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Hatlar_Rapor4_Dummy.Name = "lbl_Hatlar_Rapor4_Dummy"
        Me.lbl_Hatlar_Rapor4_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Hatlar_Rapor4_Dummy.TabIndex = 2
        Me.lbl_Hatlar_Rapor4_Dummy.Text = "/"
        Me.llb_Hatlar_Rapor4_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Hatlar_Rapor4_TumunuSec.Name = "llb_Hatlar_Rapor4_TumunuSec"
        Me.llb_Hatlar_Rapor4_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Hatlar_Rapor4_TumunuSec.TabIndex = 1
        Me.llb_Hatlar_Rapor4_TumunuSec.TabStop = True
        Me.llb_Hatlar_Rapor4_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Hatlar_Rapor4_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.clb_Hatlar_Rapor4_Hatlar.CheckOnClick = True
        Me.clb_Hatlar_Rapor4_Hatlar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Hatlar_Rapor4_Hatlar.Name = "clb_Hatlar_Rapor4_Hatlar"
        Me.clb_Hatlar_Rapor4_Hatlar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Hatlar_Rapor4_Hatlar.TabIndex = 0
        Me.grb_Hatlar_Rapor4_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor4_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor4_YonIcdis)
        Me.grb_Hatlar_Rapor4_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor4_YonIc)
        Me.grb_Hatlar_Rapor4_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor4_YonDis)
        Me.grb_Hatlar_Rapor4_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Hatlar_Rapor4_AramaYonu.Name = "grb_Hatlar_Rapor4_AramaYonu"
        Me.grb_Hatlar_Rapor4_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Hatlar_Rapor4_AramaYonu.TabIndex = 23
        Me.grb_Hatlar_Rapor4_AramaYonu.TabStop = False
        Me.grb_Hatlar_Rapor4_AramaYonu.Text = "Arama Yönü"
        Me.rad_Hatlar_Rapor4_YonIcdis.Checked = True
        Me.rad_Hatlar_Rapor4_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Hatlar_Rapor4_YonIcdis.Name = "rad_Hatlar_Rapor4_YonIcdis"
        Me.rad_Hatlar_Rapor4_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor4_YonIcdis.TabIndex = 0
        Me.rad_Hatlar_Rapor4_YonIcdis.TabStop = True
        Me.rad_Hatlar_Rapor4_YonIcdis.Text = "Gelen ve Giden"
        Me.rad_Hatlar_Rapor4_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Hatlar_Rapor4_YonIc.Name = "rad_Hatlar_Rapor4_YonIc"
        Me.rad_Hatlar_Rapor4_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor4_YonIc.TabIndex = 1
        Me.rad_Hatlar_Rapor4_YonIc.Text = "Gelen"
        Me.rad_Hatlar_Rapor4_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Hatlar_Rapor4_YonDis.Name = "rad_Hatlar_Rapor4_YonDis"
        Me.rad_Hatlar_Rapor4_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor4_YonDis.TabIndex = 2
        Me.rad_Hatlar_Rapor4_YonDis.Text = "Giden"
        Me.grb_Hatlar_Rapor4_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor4_TarihAraligi.Controls.Add(Me.dtp_Hatlar_Rapor4_Tarih2)
        Me.grb_Hatlar_Rapor4_TarihAraligi.Controls.Add(Me.dtp_Hatlar_Rapor4_Tarih1)
        Me.grb_Hatlar_Rapor4_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Hatlar_Rapor4_TarihAraligi.Name = "grb_Hatlar_Rapor4_TarihAraligi"
        Me.grb_Hatlar_Rapor4_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Hatlar_Rapor4_TarihAraligi.TabIndex = 22
        Me.grb_Hatlar_Rapor4_TarihAraligi.TabStop = False
        Me.grb_Hatlar_Rapor4_TarihAraligi.Text = "Tarih Aralığı"
        Me.dtp_Hatlar_Rapor4_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Hatlar_Rapor4_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Hatlar_Rapor4_Tarih2.Name = "dtp_Hatlar_Rapor4_Tarih2"
        Me.dtp_Hatlar_Rapor4_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Hatlar_Rapor4_Tarih2.TabIndex = 1
        Me.dtp_Hatlar_Rapor4_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Hatlar_Rapor4_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Hatlar_Rapor4_Tarih1.Name = "dtp_Hatlar_Rapor4_Tarih1"
        Me.dtp_Hatlar_Rapor4_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Hatlar_Rapor4_Tarih1.TabIndex = 0
        Me.btn_Hatlar_Rapor4_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Hatlar_Rapor4_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Hatlar_Rapor4_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Hatlar_Rapor4_RaporAl.Location = New System.Drawing.Point(60, 278)
        Me.btn_Hatlar_Rapor4_RaporAl.Name = "btn_Hatlar_Rapor4_RaporAl"
        Me.btn_Hatlar_Rapor4_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Hatlar_Rapor4_RaporAl.TabIndex = 20
        Me.btn_Hatlar_Rapor4_RaporAl.Text = "Raporu Hazırla"
        Me.lbl_Hatlar_SM04.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Hatlar_SM04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Hatlar_SM04.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Hatlar_SM04.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_SM04.ForeColor = System.Drawing.Color.White
        Me.lbl_Hatlar_SM04.Image = CType(resources.GetObject("lbl_Hatlar_SM04.Image"), System.Drawing.Image)
        Me.lbl_Hatlar_SM04.Location = New System.Drawing.Point(0, 1477)
        Me.lbl_Hatlar_SM04.Name = "lbl_Hatlar_SM04"
        Me.lbl_Hatlar_SM04.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Hatlar_SM04.TabIndex = 72
        Me.lbl_Hatlar_SM04.Tag = "4"
        Me.lbl_Hatlar_SM04.Text = " Arama Yönü Oran Raporu"
        Me.lbl_Hatlar_SM04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnl_Hatlar_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Hatlar_SM03.Controls.Add(Me.grb_Hatlar_Rapor3_Hatlar)
        Me.pnl_Hatlar_SM03.Controls.Add(Me.grb_Hatlar_Rapor3_AramaYonu)
        Me.pnl_Hatlar_SM03.Controls.Add(Me.grb_Hatlar_Rapor3_AramaTipi)
        Me.pnl_Hatlar_SM03.Controls.Add(Me.btn_Hatlar_Rapor3_RaporAl)
        Me.pnl_Hatlar_SM03.Controls.Add(Me.grb_Hatlar_Rapor3_TarihAraligi)
        Me.pnl_Hatlar_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Hatlar_SM03.Location = New System.Drawing.Point(0, 1013)
        Me.pnl_Hatlar_SM03.Name = "pnl_Hatlar_SM03"
        Me.pnl_Hatlar_SM03.Size = New System.Drawing.Size(180, 464)
        Me.pnl_Hatlar_SM03.TabIndex = 66
        Me.grb_Hatlar_Rapor3_Hatlar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor3_Hatlar.Controls.Add(Me.llb_Hatlar_Rapor3_Temizle)
        Me.grb_Hatlar_Rapor3_Hatlar.Controls.Add(Me.lbl_Hatlar_Rapor3_Dummy)
        Me.grb_Hatlar_Rapor3_Hatlar.Controls.Add(Me.llb_Hatlar_Rapor3_TumunuSec)
        Me.grb_Hatlar_Rapor3_Hatlar.Controls.Add(Me.clb_Hatlar_Rapor3_Hatlar)
        Me.grb_Hatlar_Rapor3_Hatlar.Location = New System.Drawing.Point(8, 304)
        Me.grb_Hatlar_Rapor3_Hatlar.Name = "grb_Hatlar_Rapor3_Hatlar"
        Me.grb_Hatlar_Rapor3_Hatlar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Hatlar_Rapor3_Hatlar.TabIndex = 26
        Me.grb_Hatlar_Rapor3_Hatlar.TabStop = False
        Me.grb_Hatlar_Rapor3_Hatlar.Text = "Dış Hatlar"
        Me.llb_Hatlar_Rapor3_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Hatlar_Rapor3_Temizle.Name = "llb_Hatlar_Rapor3_Temizle"
        Me.llb_Hatlar_Rapor3_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Hatlar_Rapor3_Temizle.TabIndex = 3
        Me.llb_Hatlar_Rapor3_Temizle.TabStop = True
        Me.llb_Hatlar_Rapor3_Temizle.Text = "Temizle"
        Me.llb_Hatlar_Rapor3_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Hatlar_Rapor3_Dummy.AutoSize = True
        Me.lbl_Hatlar_Rapor3_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_Rapor3_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Hatlar_Rapor3_Dummy.Name = "lbl_Hatlar_Rapor3_Dummy"
        Me.lbl_Hatlar_Rapor3_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Hatlar_Rapor3_Dummy.TabIndex = 2
        Me.lbl_Hatlar_Rapor3_Dummy.Text = "/"
        Me.llb_Hatlar_Rapor3_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Hatlar_Rapor3_TumunuSec.Name = "llb_Hatlar_Rapor3_TumunuSec"
        Me.llb_Hatlar_Rapor3_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Hatlar_Rapor3_TumunuSec.TabIndex = 1
        Me.llb_Hatlar_Rapor3_TumunuSec.TabStop = True
        Me.llb_Hatlar_Rapor3_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Hatlar_Rapor3_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.clb_Hatlar_Rapor3_Hatlar.CheckOnClick = True
        Me.clb_Hatlar_Rapor3_Hatlar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Hatlar_Rapor3_Hatlar.Name = "clb_Hatlar_Rapor3_Hatlar"
        Me.clb_Hatlar_Rapor3_Hatlar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Hatlar_Rapor3_Hatlar.TabIndex = 0
        Me.grb_Hatlar_Rapor3_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor3_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor3_YonIcdis)
        Me.grb_Hatlar_Rapor3_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor3_YonIc)
        Me.grb_Hatlar_Rapor3_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor3_YonDis)
        Me.grb_Hatlar_Rapor3_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Hatlar_Rapor3_AramaYonu.Name = "grb_Hatlar_Rapor3_AramaYonu"
        Me.grb_Hatlar_Rapor3_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Hatlar_Rapor3_AramaYonu.TabIndex = 13
        Me.grb_Hatlar_Rapor3_AramaYonu.TabStop = False
        Me.grb_Hatlar_Rapor3_AramaYonu.Text = "Arama Yönü"
        Me.rad_Hatlar_Rapor3_YonIcdis.Checked = True
        Me.rad_Hatlar_Rapor3_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Hatlar_Rapor3_YonIcdis.Name = "rad_Hatlar_Rapor3_YonIcdis"
        Me.rad_Hatlar_Rapor3_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor3_YonIcdis.TabIndex = 0
        Me.rad_Hatlar_Rapor3_YonIcdis.TabStop = True
        Me.rad_Hatlar_Rapor3_YonIcdis.Text = "Gelen ve Giden"
        Me.rad_Hatlar_Rapor3_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Hatlar_Rapor3_YonIc.Name = "rad_Hatlar_Rapor3_YonIc"
        Me.rad_Hatlar_Rapor3_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor3_YonIc.TabIndex = 1
        Me.rad_Hatlar_Rapor3_YonIc.Text = "Gelen"
        Me.rad_Hatlar_Rapor3_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Hatlar_Rapor3_YonDis.Name = "rad_Hatlar_Rapor3_YonDis"
        Me.rad_Hatlar_Rapor3_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor3_YonDis.TabIndex = 2
        Me.rad_Hatlar_Rapor3_YonDis.Text = "Giden"
        Me.grb_Hatlar_Rapor3_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor3_TelekomServisleri)
        Me.grb_Hatlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor3_MesajServisleri)
        Me.grb_Hatlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor3_ISPServisleri)
        Me.grb_Hatlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor3_UcretsizServisler)
        Me.grb_Hatlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor3_CepTelefonu)
        Me.grb_Hatlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor3_Milletlerarasi)
        Me.grb_Hatlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor3_Sehirlerarasi)
        Me.grb_Hatlar_Rapor3_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor3_Sehirici)
        Me.grb_Hatlar_Rapor3_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Hatlar_Rapor3_AramaTipi.Name = "grb_Hatlar_Rapor3_AramaTipi"
        Me.grb_Hatlar_Rapor3_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Hatlar_Rapor3_AramaTipi.TabIndex = 12
        Me.grb_Hatlar_Rapor3_AramaTipi.TabStop = False
        Me.grb_Hatlar_Rapor3_AramaTipi.Text = "Arama Tipi"
        Me.chk_Hatlar_Rapor3_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Hatlar_Rapor3_TelekomServisleri.Name = "chk_Hatlar_Rapor3_TelekomServisleri"
        Me.chk_Hatlar_Rapor3_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor3_TelekomServisleri.TabIndex = 7
        Me.chk_Hatlar_Rapor3_TelekomServisleri.Text = "Telekom Servisleri"
        Me.chk_Hatlar_Rapor3_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Hatlar_Rapor3_MesajServisleri.Name = "chk_Hatlar_Rapor3_MesajServisleri"
        Me.chk_Hatlar_Rapor3_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor3_MesajServisleri.TabIndex = 6
        Me.chk_Hatlar_Rapor3_MesajServisleri.Text = "Mesaj Servisleri"
        Me.chk_Hatlar_Rapor3_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Hatlar_Rapor3_ISPServisleri.Name = "chk_Hatlar_Rapor3_ISPServisleri"
        Me.chk_Hatlar_Rapor3_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor3_ISPServisleri.TabIndex = 5
        Me.chk_Hatlar_Rapor3_ISPServisleri.Text = "ISP Servisleri"
        Me.chk_Hatlar_Rapor3_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Hatlar_Rapor3_UcretsizServisler.Name = "chk_Hatlar_Rapor3_UcretsizServisler"
        Me.chk_Hatlar_Rapor3_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor3_UcretsizServisler.TabIndex = 4
        Me.chk_Hatlar_Rapor3_UcretsizServisler.Text = "Ücretsiz Servisler"
        Me.chk_Hatlar_Rapor3_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Hatlar_Rapor3_CepTelefonu.Name = "chk_Hatlar_Rapor3_CepTelefonu"
        Me.chk_Hatlar_Rapor3_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor3_CepTelefonu.TabIndex = 3
        Me.chk_Hatlar_Rapor3_CepTelefonu.Text = "Cep Telefonu"
        Me.chk_Hatlar_Rapor3_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Hatlar_Rapor3_Milletlerarasi.Name = "chk_Hatlar_Rapor3_Milletlerarasi"
        Me.chk_Hatlar_Rapor3_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor3_Milletlerarasi.TabIndex = 2
        Me.chk_Hatlar_Rapor3_Milletlerarasi.Text = "Milletlerarası"
        Me.chk_Hatlar_Rapor3_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Hatlar_Rapor3_Sehirlerarasi.Name = "chk_Hatlar_Rapor3_Sehirlerarasi"
        Me.chk_Hatlar_Rapor3_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor3_Sehirlerarasi.TabIndex = 1
        Me.chk_Hatlar_Rapor3_Sehirlerarasi.Text = "Şehirlerarası"
        Me.chk_Hatlar_Rapor3_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Hatlar_Rapor3_Sehirici.Name = "chk_Hatlar_Rapor3_Sehirici"
        Me.chk_Hatlar_Rapor3_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor3_Sehirici.TabIndex = 0
        Me.chk_Hatlar_Rapor3_Sehirici.Text = "Şehiriçi"
        Me.btn_Hatlar_Rapor3_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Hatlar_Rapor3_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Hatlar_Rapor3_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Hatlar_Rapor3_RaporAl.Location = New System.Drawing.Point(60, 434)
        Me.btn_Hatlar_Rapor3_RaporAl.Name = "btn_Hatlar_Rapor3_RaporAl"
        Me.btn_Hatlar_Rapor3_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Hatlar_Rapor3_RaporAl.TabIndex = 11
        Me.btn_Hatlar_Rapor3_RaporAl.Text = "Raporu Hazırla"
        Me.grb_Hatlar_Rapor3_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor3_TarihAraligi.Controls.Add(Me.dtp_Hatlar_Rapor3_Tarih2)
        Me.grb_Hatlar_Rapor3_TarihAraligi.Controls.Add(Me.dtp_Hatlar_Rapor3_Tarih1)
        Me.grb_Hatlar_Rapor3_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Hatlar_Rapor3_TarihAraligi.Name = "grb_Hatlar_Rapor3_TarihAraligi"
        Me.grb_Hatlar_Rapor3_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Hatlar_Rapor3_TarihAraligi.TabIndex = 10
        Me.grb_Hatlar_Rapor3_TarihAraligi.TabStop = False
        Me.grb_Hatlar_Rapor3_TarihAraligi.Text = "Tarih Aralığı"
        Me.dtp_Hatlar_Rapor3_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Hatlar_Rapor3_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Hatlar_Rapor3_Tarih2.Name = "dtp_Hatlar_Rapor3_Tarih2"
        Me.dtp_Hatlar_Rapor3_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Hatlar_Rapor3_Tarih2.TabIndex = 1
        Me.dtp_Hatlar_Rapor3_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Hatlar_Rapor3_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Hatlar_Rapor3_Tarih1.Name = "dtp_Hatlar_Rapor3_Tarih1"
        Me.dtp_Hatlar_Rapor3_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Hatlar_Rapor3_Tarih1.TabIndex = 0
        Me.lbl_Hatlar_SM03.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Hatlar_SM03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Hatlar_SM03.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Hatlar_SM03.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_SM03.ForeColor = System.Drawing.Color.White
        Me.lbl_Hatlar_SM03.Image = CType(resources.GetObject("lbl_Hatlar_SM03.Image"), System.Drawing.Image)
        Me.lbl_Hatlar_SM03.Location = New System.Drawing.Point(0, 989)
        Me.lbl_Hatlar_SM03.Name = "lbl_Hatlar_SM03"
        Me.lbl_Hatlar_SM03.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Hatlar_SM03.TabIndex = 65
        Me.lbl_Hatlar_SM03.Tag = "3"
        Me.lbl_Hatlar_SM03.Text = " Ortalama Süre Raporu"
        Me.lbl_Hatlar_SM03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnl_Hatlar_SM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Hatlar_SM02.Controls.Add(Me.grb_Hatlar_Rapor2_Hatlar)
        Me.pnl_Hatlar_SM02.Controls.Add(Me.grb_Hatlar_Rapor2_AramaYonu)
        Me.pnl_Hatlar_SM02.Controls.Add(Me.grb_Hatlar_Rapor2_AramaTipi)
        Me.pnl_Hatlar_SM02.Controls.Add(Me.btn_Hatlar_Rapor2_RaporAl)
        Me.pnl_Hatlar_SM02.Controls.Add(Me.grb_Hatlar_Rapor2_TarihAraligi)
        Me.pnl_Hatlar_SM02.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Hatlar_SM02.Location = New System.Drawing.Point(0, 525)
        Me.pnl_Hatlar_SM02.Name = "pnl_Hatlar_SM02"
        Me.pnl_Hatlar_SM02.Size = New System.Drawing.Size(180, 464)
        Me.pnl_Hatlar_SM02.TabIndex = 64
        Me.grb_Hatlar_Rapor2_Hatlar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor2_Hatlar.Controls.Add(Me.llb_Hatlar_Rapor2_Temizle)
        Me.grb_Hatlar_Rapor2_Hatlar.Controls.Add(Me.lbl_Hatlar_Rapor2_Dummy)
        Me.grb_Hatlar_Rapor2_Hatlar.Controls.Add(Me.llb_Hatlar_Rapor2_TumunuSec)
        Me.grb_Hatlar_Rapor2_Hatlar.Controls.Add(Me.clb_Hatlar_Rapor2_Hatlar)
        Me.grb_Hatlar_Rapor2_Hatlar.Location = New System.Drawing.Point(8, 304)
        Me.grb_Hatlar_Rapor2_Hatlar.Name = "grb_Hatlar_Rapor2_Hatlar"
        Me.grb_Hatlar_Rapor2_Hatlar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Hatlar_Rapor2_Hatlar.TabIndex = 26
        Me.grb_Hatlar_Rapor2_Hatlar.TabStop = False
        Me.grb_Hatlar_Rapor2_Hatlar.Text = "Dış Hatlar"
        Me.llb_Hatlar_Rapor2_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Hatlar_Rapor2_Temizle.Name = "llb_Hatlar_Rapor2_Temizle"
        Me.llb_Hatlar_Rapor2_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Hatlar_Rapor2_Temizle.TabIndex = 3
        Me.llb_Hatlar_Rapor2_Temizle.TabStop = True
        Me.llb_Hatlar_Rapor2_Temizle.Text = "Temizle"
        Me.llb_Hatlar_Rapor2_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Hatlar_Rapor2_Dummy.AutoSize = True
        Me.lbl_Hatlar_Rapor2_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_Rapor2_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Hatlar_Rapor2_Dummy.Name = "lbl_Hatlar_Rapor2_Dummy"
        Me.lbl_Hatlar_Rapor2_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Hatlar_Rapor2_Dummy.TabIndex = 2
        Me.lbl_Hatlar_Rapor2_Dummy.Text = "/"
        Me.llb_Hatlar_Rapor2_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Hatlar_Rapor2_TumunuSec.Name = "llb_Hatlar_Rapor2_TumunuSec"
        Me.llb_Hatlar_Rapor2_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Hatlar_Rapor2_TumunuSec.TabIndex = 1
        Me.llb_Hatlar_Rapor2_TumunuSec.TabStop = True
        Me.llb_Hatlar_Rapor2_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Hatlar_Rapor2_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.clb_Hatlar_Rapor2_Hatlar.CheckOnClick = True
        Me.clb_Hatlar_Rapor2_Hatlar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Hatlar_Rapor2_Hatlar.Name = "clb_Hatlar_Rapor2_Hatlar"
        Me.clb_Hatlar_Rapor2_Hatlar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Hatlar_Rapor2_Hatlar.TabIndex = 0
        Me.grb_Hatlar_Rapor2_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor2_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor2_YonIcdis)
        Me.grb_Hatlar_Rapor2_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor2_YonIc)
        Me.grb_Hatlar_Rapor2_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor2_YonDis)
        Me.grb_Hatlar_Rapor2_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Hatlar_Rapor2_AramaYonu.Name = "grb_Hatlar_Rapor2_AramaYonu"
        Me.grb_Hatlar_Rapor2_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Hatlar_Rapor2_AramaYonu.TabIndex = 9
        Me.grb_Hatlar_Rapor2_AramaYonu.TabStop = False
        Me.grb_Hatlar_Rapor2_AramaYonu.Text = "Arama Yönü"
        Me.rad_Hatlar_Rapor2_YonIcdis.Checked = True
        Me.rad_Hatlar_Rapor2_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Hatlar_Rapor2_YonIcdis.Name = "rad_Hatlar_Rapor2_YonIcdis"
        Me.rad_Hatlar_Rapor2_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor2_YonIcdis.TabIndex = 0
        Me.rad_Hatlar_Rapor2_YonIcdis.TabStop = True
        Me.rad_Hatlar_Rapor2_YonIcdis.Text = "Gelen ve Giden"
        Me.rad_Hatlar_Rapor2_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Hatlar_Rapor2_YonIc.Name = "rad_Hatlar_Rapor2_YonIc"
        Me.rad_Hatlar_Rapor2_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor2_YonIc.TabIndex = 1
        Me.rad_Hatlar_Rapor2_YonIc.Text = "Gelen"
        Me.rad_Hatlar_Rapor2_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Hatlar_Rapor2_YonDis.Name = "rad_Hatlar_Rapor2_YonDis"
        Me.rad_Hatlar_Rapor2_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor2_YonDis.TabIndex = 2
        Me.rad_Hatlar_Rapor2_YonDis.Text = "Giden"
        Me.grb_Hatlar_Rapor2_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor2_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor2_TelekomServisleri)
        Me.grb_Hatlar_Rapor2_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor2_MesajServisleri)
        Me.grb_Hatlar_Rapor2_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor2_ISPServisleri)
        Me.grb_Hatlar_Rapor2_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor2_UcretsizServisler)
        Me.grb_Hatlar_Rapor2_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor2_CepTelefonu)
        Me.grb_Hatlar_Rapor2_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor2_Milletlerarasi)
        Me.grb_Hatlar_Rapor2_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor2_Sehirlerarasi)
        Me.grb_Hatlar_Rapor2_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor2_Sehirici)
        Me.grb_Hatlar_Rapor2_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Hatlar_Rapor2_AramaTipi.Name = "grb_Hatlar_Rapor2_AramaTipi"
        Me.grb_Hatlar_Rapor2_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Hatlar_Rapor2_AramaTipi.TabIndex = 8
        Me.grb_Hatlar_Rapor2_AramaTipi.TabStop = False
        Me.grb_Hatlar_Rapor2_AramaTipi.Text = "Arama Tipi"
        Me.chk_Hatlar_Rapor2_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Hatlar_Rapor2_TelekomServisleri.Name = "chk_Hatlar_Rapor2_TelekomServisleri"
        Me.chk_Hatlar_Rapor2_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor2_TelekomServisleri.TabIndex = 7
        Me.chk_Hatlar_Rapor2_TelekomServisleri.Text = "Telekom Servisleri"
        Me.chk_Hatlar_Rapor2_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Hatlar_Rapor2_MesajServisleri.Name = "chk_Hatlar_Rapor2_MesajServisleri"
        Me.chk_Hatlar_Rapor2_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor2_MesajServisleri.TabIndex = 6
        Me.chk_Hatlar_Rapor2_MesajServisleri.Text = "Mesaj Servisleri"
        Me.chk_Hatlar_Rapor2_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Hatlar_Rapor2_ISPServisleri.Name = "chk_Hatlar_Rapor2_ISPServisleri"
        Me.chk_Hatlar_Rapor2_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor2_ISPServisleri.TabIndex = 5
        Me.chk_Hatlar_Rapor2_ISPServisleri.Text = "ISP Servisleri"
        Me.chk_Hatlar_Rapor2_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Hatlar_Rapor2_UcretsizServisler.Name = "chk_Hatlar_Rapor2_UcretsizServisler"
        Me.chk_Hatlar_Rapor2_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor2_UcretsizServisler.TabIndex = 4
        Me.chk_Hatlar_Rapor2_UcretsizServisler.Text = "Ücretsiz Servisler"
        Me.chk_Hatlar_Rapor2_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Hatlar_Rapor2_CepTelefonu.Name = "chk_Hatlar_Rapor2_CepTelefonu"
        Me.chk_Hatlar_Rapor2_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor2_CepTelefonu.TabIndex = 3
        Me.chk_Hatlar_Rapor2_CepTelefonu.Text = "Cep Telefonu"
        Me.chk_Hatlar_Rapor2_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Hatlar_Rapor2_Milletlerarasi.Name = "chk_Hatlar_Rapor2_Milletlerarasi"
        Me.chk_Hatlar_Rapor2_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor2_Milletlerarasi.TabIndex = 2
        Me.chk_Hatlar_Rapor2_Milletlerarasi.Text = "Milletlerarası"
        Me.chk_Hatlar_Rapor2_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Hatlar_Rapor2_Sehirlerarasi.Name = "chk_Hatlar_Rapor2_Sehirlerarasi"
        Me.chk_Hatlar_Rapor2_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor2_Sehirlerarasi.TabIndex = 1
        Me.chk_Hatlar_Rapor2_Sehirlerarasi.Text = "Şehirlerarası"
        Me.chk_Hatlar_Rapor2_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Hatlar_Rapor2_Sehirici.Name = "chk_Hatlar_Rapor2_Sehirici"
        Me.chk_Hatlar_Rapor2_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor2_Sehirici.TabIndex = 0
        Me.chk_Hatlar_Rapor2_Sehirici.Text = "Şehiriçi"
        Me.btn_Hatlar_Rapor2_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_Hatlar_Rapor2_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Hatlar_Rapor2_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Hatlar_Rapor2_RaporAl.Location = New System.Drawing.Point(60, 434)
        Me.btn_Hatlar_Rapor2_RaporAl.Name = "btn_Hatlar_Rapor2_RaporAl"
        Me.btn_Hatlar_Rapor2_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Hatlar_Rapor2_RaporAl.TabIndex = 7
        Me.btn_Hatlar_Rapor2_RaporAl.Text = "Raporu Hazırla"
        Me.grb_Hatlar_Rapor2_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor2_TarihAraligi.Controls.Add(Me.dtp_Hatlar_Rapor2_Tarih2)
        Me.grb_Hatlar_Rapor2_TarihAraligi.Controls.Add(Me.dtp_Hatlar_Rapor2_Tarih1)
        Me.grb_Hatlar_Rapor2_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Hatlar_Rapor2_TarihAraligi.Name = "grb_Hatlar_Rapor2_TarihAraligi"
        Me.grb_Hatlar_Rapor2_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Hatlar_Rapor2_TarihAraligi.TabIndex = 6
        Me.grb_Hatlar_Rapor2_TarihAraligi.TabStop = False
        Me.grb_Hatlar_Rapor2_TarihAraligi.Text = "Tarih Aralığı"
        Me.dtp_Hatlar_Rapor2_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Hatlar_Rapor2_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Hatlar_Rapor2_Tarih2.Name = "dtp_Hatlar_Rapor2_Tarih2"
        Me.dtp_Hatlar_Rapor2_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Hatlar_Rapor2_Tarih2.TabIndex = 1
        Me.dtp_Hatlar_Rapor2_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Hatlar_Rapor2_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Hatlar_Rapor2_Tarih1.Name = "dtp_Hatlar_Rapor2_Tarih1"
        Me.dtp_Hatlar_Rapor2_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Hatlar_Rapor2_Tarih1.TabIndex = 0
        Me.lbl_Hatlar_SM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Hatlar_SM02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Hatlar_SM02.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Hatlar_SM02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_SM02.ForeColor = System.Drawing.Color.White
        Me.lbl_Hatlar_SM02.Image = CType(resources.GetObject("lbl_Hatlar_SM02.Image"), System.Drawing.Image)
        Me.lbl_Hatlar_SM02.Location = New System.Drawing.Point(0, 501)
        Me.lbl_Hatlar_SM02.Name = "lbl_Hatlar_SM02"
        Me.lbl_Hatlar_SM02.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Hatlar_SM02.TabIndex = 63
        Me.lbl_Hatlar_SM02.Tag = "2"
        Me.lbl_Hatlar_SM02.Text = " Süre Raporu"
        Me.lbl_Hatlar_SM02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnl_Hatlar_SM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Hatlar_SM01.Controls.Add(Me.grb_Hatlar_Rapor1_Hatlar)
        Me.pnl_Hatlar_SM01.Controls.Add(Me.grb_Hatlar_Rapor1_AramaYonu)
        Me.pnl_Hatlar_SM01.Controls.Add(Me.grb_Hatlar_Rapor1_AramaTipi)
        Me.pnl_Hatlar_SM01.Controls.Add(Me.btn_Hatlar_Rapor1_RaporAl)
        Me.pnl_Hatlar_SM01.Controls.Add(Me.grb_Hatlar_Rapor1_TarihAraligi)
        Me.pnl_Hatlar_SM01.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Hatlar_SM01.Location = New System.Drawing.Point(0, 37)
        Me.pnl_Hatlar_SM01.Name = "pnl_Hatlar_SM01"
        Me.pnl_Hatlar_SM01.Size = New System.Drawing.Size(180, 464)
        Me.pnl_Hatlar_SM01.TabIndex = 62
        Me.grb_Hatlar_Rapor1_Hatlar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor1_Hatlar.Controls.Add(Me.llb_Hatlar_Rapor1_Temizle)
        Me.grb_Hatlar_Rapor1_Hatlar.Controls.Add(Me.lbl_Hatlar_Rapor1_Dummy)
        Me.grb_Hatlar_Rapor1_Hatlar.Controls.Add(Me.llb_Hatlar_Rapor1_TumunuSec)
        Me.grb_Hatlar_Rapor1_Hatlar.Controls.Add(Me.clb_Hatlar_Rapor1_Hatlar)
        Me.grb_Hatlar_Rapor1_Hatlar.Location = New System.Drawing.Point(8, 304)
        Me.grb_Hatlar_Rapor1_Hatlar.Name = "grb_Hatlar_Rapor1_Hatlar"
        Me.grb_Hatlar_Rapor1_Hatlar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Hatlar_Rapor1_Hatlar.TabIndex = 25
        Me.grb_Hatlar_Rapor1_Hatlar.TabStop = False
        Me.grb_Hatlar_Rapor1_Hatlar.Text = "Dış Hatlar"
        Me.llb_Hatlar_Rapor1_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Hatlar_Rapor1_Temizle.Name = "llb_Hatlar_Rapor1_Temizle"
        Me.llb_Hatlar_Rapor1_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Hatlar_Rapor1_Temizle.TabIndex = 3
        Me.llb_Hatlar_Rapor1_Temizle.TabStop = True
        Me.llb_Hatlar_Rapor1_Temizle.Text = "Temizle"
        Me.llb_Hatlar_Rapor1_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Hatlar_Rapor1_Dummy.AutoSize = True
        Me.lbl_Hatlar_Rapor1_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_Rapor1_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Hatlar_Rapor1_Dummy.Name = "lbl_Hatlar_Rapor1_Dummy"
        Me.lbl_Hatlar_Rapor1_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Hatlar_Rapor1_Dummy.TabIndex = 2
        Me.lbl_Hatlar_Rapor1_Dummy.Text = "/"
        Me.llb_Hatlar_Rapor1_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Hatlar_Rapor1_TumunuSec.Name = "llb_Hatlar_Rapor1_TumunuSec"
        Me.llb_Hatlar_Rapor1_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Hatlar_Rapor1_TumunuSec.TabIndex = 1
        Me.llb_Hatlar_Rapor1_TumunuSec.TabStop = True
        Me.llb_Hatlar_Rapor1_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Hatlar_Rapor1_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.clb_Hatlar_Rapor1_Hatlar.CheckOnClick = True
        Me.clb_Hatlar_Rapor1_Hatlar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Hatlar_Rapor1_Hatlar.Name = "clb_Hatlar_Rapor1_Hatlar"
        Me.clb_Hatlar_Rapor1_Hatlar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Hatlar_Rapor1_Hatlar.TabIndex = 0
        Me.grb_Hatlar_Rapor1_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor1_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor1_YonIcdis)
        Me.grb_Hatlar_Rapor1_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor1_YonIc)
        Me.grb_Hatlar_Rapor1_AramaYonu.Controls.Add(Me.rad_Hatlar_Rapor1_YonDis)
        Me.grb_Hatlar_Rapor1_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Hatlar_Rapor1_AramaYonu.Name = "grb_Hatlar_Rapor1_AramaYonu"
        Me.grb_Hatlar_Rapor1_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_Hatlar_Rapor1_AramaYonu.TabIndex = 5
        Me.grb_Hatlar_Rapor1_AramaYonu.TabStop = False
        Me.grb_Hatlar_Rapor1_AramaYonu.Text = "Arama Yönü"
        Me.rad_Hatlar_Rapor1_YonIcdis.Checked = True
        Me.rad_Hatlar_Rapor1_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Hatlar_Rapor1_YonIcdis.Name = "rad_Hatlar_Rapor1_YonIcdis"
        Me.rad_Hatlar_Rapor1_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor1_YonIcdis.TabIndex = 0
        Me.rad_Hatlar_Rapor1_YonIcdis.TabStop = True
        Me.rad_Hatlar_Rapor1_YonIcdis.Text = "Gelen ve Giden"
        Me.rad_Hatlar_Rapor1_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Hatlar_Rapor1_YonIc.Name = "rad_Hatlar_Rapor1_YonIc"
        Me.rad_Hatlar_Rapor1_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor1_YonIc.TabIndex = 1
        Me.rad_Hatlar_Rapor1_YonIc.Text = "Gelen"
        Me.rad_Hatlar_Rapor1_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Hatlar_Rapor1_YonDis.Name = "rad_Hatlar_Rapor1_YonDis"
        Me.rad_Hatlar_Rapor1_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Hatlar_Rapor1_YonDis.TabIndex = 2
        Me.rad_Hatlar_Rapor1_YonDis.Text = "Giden"
        Me.grb_Hatlar_Rapor1_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_Hatlar_Rapor1_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor1_TelekomServisleri)
        Me.grb_Hatlar_Rapor1_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor1_MesajServisleri)
        Me.grb_Hatlar_Rapor1_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor1_ISPServisleri)
        Me.grb_Hatlar_Rapor1_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor1_UcretsizServisler)
        Me.grb_Hatlar_Rapor1_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor1_CepTelefonu)
        Me.grb_Hatlar_Rapor1_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor1_Milletlerarasi)
        Me.grb_Hatlar_Rapor1_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor1_Sehirlerarasi)
        Me.grb_Hatlar_Rapor1_AramaTipi.Controls.Add(Me.chk_Hatlar_Rapor1_Sehirici)
        Me.grb_Hatlar_Rapor1_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Hatlar_Rapor1_AramaTipi.Name = "grb_Hatlar_Rapor1_AramaTipi"
        Me.grb_Hatlar_Rapor1_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Hatlar_Rapor1_AramaTipi.TabIndex = 4
        Me.grb_Hatlar_Rapor1_AramaTipi.TabStop = False
        Me.grb_Hatlar_Rapor1_AramaTipi.Text = "Arama Tipi"
        Me.chk_Hatlar_Rapor1_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Hatlar_Rapor1_TelekomServisleri.Name = "chk_Hatlar_Rapor1_TelekomServisleri"
        Me.chk_Hatlar_Rapor1_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor1_TelekomServisleri.TabIndex = 7
        Me.chk_Hatlar_Rapor1_TelekomServisleri.Text = "Telekom Servisleri"
        Me.chk_Hatlar_Rapor1_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Hatlar_Rapor1_MesajServisleri.Name = "chk_Hatlar_Rapor1_MesajServisleri"
        Me.chk_Hatlar_Rapor1_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Hatlar_Rapor1_MesajServisleri.TabIndex = 6
        Me.chk_Hatlar_Rapor1_MesajServisleri.Text = "Mesaj Servisleri"
        Me.chk_Hatlar_Rapor1_ISPServisleri.Location = New System.Drawing.Point(8, 96)
    End Sub

End Class
