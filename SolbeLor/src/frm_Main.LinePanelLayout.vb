Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Math
Imports RensaNix
Imports Billing2


Partial Public Class frm_Main
	Inherits System.Windows.Forms.Form

#Region "Component Designer generated code"
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart13()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Main))
        Me.grb_Kullanicilar_Rapor2_AramaYonu.Size = New System.Drawing.Size(165, Me.cIntBannerHeight)
        Me.grb_Kullanicilar_Rapor2_AramaYonu.TabIndex = 9
        Me.grb_Kullanicilar_Rapor2_AramaYonu.TabStop = False
        Me.grb_Kullanicilar_Rapor2_AramaYonu.Text = "Arama Yönü"
        Me.rad_Kullanicilar_Rapor2_YonIcdis.Checked = True
        Me.rad_Kullanicilar_Rapor2_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Kullanicilar_Rapor2_YonIcdis.Name = "rad_Kullanicilar_Rapor2_YonIcdis"
        Me.rad_Kullanicilar_Rapor2_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor2_YonIcdis.TabIndex = 0
        Me.rad_Kullanicilar_Rapor2_YonIcdis.TabStop = True
        Me.rad_Kullanicilar_Rapor2_YonIcdis.Text = "Gelen ve Giden"
        Me.rad_Kullanicilar_Rapor2_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Kullanicilar_Rapor2_YonIc.Name = "rad_Kullanicilar_Rapor2_YonIc"
        Me.rad_Kullanicilar_Rapor2_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor2_YonIc.TabIndex = 1
        Me.rad_Kullanicilar_Rapor2_YonIc.Text = "Gelen"
        Me.rad_Kullanicilar_Rapor2_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Kullanicilar_Rapor2_YonDis.Name = "rad_Kullanicilar_Rapor2_YonDis"
        Me.rad_Kullanicilar_Rapor2_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor2_YonDis.TabIndex = 2
        Me.rad_Kullanicilar_Rapor2_YonDis.Text = "Giden"
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor2_TelekomServisleri)
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor2_MesajServisleri)
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor2_ISPServisleri)
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor2_UcretsizServisler)
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor2_CepTelefonu)
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor2_Milletlerarasi)
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor2_Sehirlerarasi)
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor2_Sehirici)
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Name = "grb_Kullanicilar_Rapor2_AramaTipi"
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Kullanicilar_Rapor2_AramaTipi.TabIndex = 8
        Me.grb_Kullanicilar_Rapor2_AramaTipi.TabStop = False
        Me.grb_Kullanicilar_Rapor2_AramaTipi.Text = "Arama Tipi"
        Me.chk_Kullanicilar_Rapor2_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Kullanicilar_Rapor2_TelekomServisleri.Name = "chk_Kullanicilar_Rapor2_TelekomServisleri"
        Me.chk_Kullanicilar_Rapor2_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor2_TelekomServisleri.TabIndex = 7
        Me.chk_Kullanicilar_Rapor2_TelekomServisleri.Text = "Telekom Servisleri"
        Me.chk_Kullanicilar_Rapor2_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Kullanicilar_Rapor2_MesajServisleri.Name = "chk_Kullanicilar_Rapor2_MesajServisleri"
        Me.chk_Kullanicilar_Rapor2_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor2_MesajServisleri.TabIndex = 6
        Me.chk_Kullanicilar_Rapor2_MesajServisleri.Text = "Mesaj Servisleri"
        Me.chk_Kullanicilar_Rapor2_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Kullanicilar_Rapor2_ISPServisleri.Name = "chk_Kullanicilar_Rapor2_ISPServisleri"
        Me.chk_Kullanicilar_Rapor2_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor2_ISPServisleri.TabIndex = 5
        Me.chk_Kullanicilar_Rapor2_ISPServisleri.Text = "ISP Servisleri"
        Me.chk_Kullanicilar_Rapor2_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Kullanicilar_Rapor2_UcretsizServisler.Name = "chk_Kullanicilar_Rapor2_UcretsizServisler"
        Me.chk_Kullanicilar_Rapor2_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor2_UcretsizServisler.TabIndex = 4
        Me.chk_Kullanicilar_Rapor2_UcretsizServisler.Text = "Ücretsiz Servisler"
        Me.chk_Kullanicilar_Rapor2_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Kullanicilar_Rapor2_CepTelefonu.Name = "chk_Kullanicilar_Rapor2_CepTelefonu"
        Me.chk_Kullanicilar_Rapor2_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor2_CepTelefonu.TabIndex = 3
        Me.chk_Kullanicilar_Rapor2_CepTelefonu.Text = "Cep Telefonu"
        Me.chk_Kullanicilar_Rapor2_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Kullanicilar_Rapor2_Milletlerarasi.Name = "chk_Kullanicilar_Rapor2_Milletlerarasi"
        Me.chk_Kullanicilar_Rapor2_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor2_Milletlerarasi.TabIndex = 2
        Me.chk_Kullanicilar_Rapor2_Milletlerarasi.Text = "Milletlerarası"
        Me.chk_Kullanicilar_Rapor2_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Kullanicilar_Rapor2_Sehirlerarasi.Name = "chk_Kullanicilar_Rapor2_Sehirlerarasi"
        Me.chk_Kullanicilar_Rapor2_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor2_Sehirlerarasi.TabIndex = 1
        Me.chk_Kullanicilar_Rapor2_Sehirlerarasi.Text = "Şehirlerarası"
        Me.chk_Kullanicilar_Rapor2_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Kullanicilar_Rapor2_Sehirici.Name = "chk_Kullanicilar_Rapor2_Sehirici"
        Me.chk_Kullanicilar_Rapor2_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor2_Sehirici.TabIndex = 0
        Me.chk_Kullanicilar_Rapor2_Sehirici.Text = "Şehiriçi"
        Me.btn_Kullanicilar_Rapor2_RaporAl.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.btn_Kullanicilar_Rapor2_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kullanicilar_Rapor2_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Kullanicilar_Rapor2_RaporAl.Location = New System.Drawing.Point(60, 434)
        Me.btn_Kullanicilar_Rapor2_RaporAl.Name = "btn_Kullanicilar_Rapor2_RaporAl"
        Me.btn_Kullanicilar_Rapor2_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Kullanicilar_Rapor2_RaporAl.TabIndex = 7
        Me.btn_Kullanicilar_Rapor2_RaporAl.Text = "Raporu Hazırla"
        Me.grb_Kullanicilar_Rapor2_TarihAraligi.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.grb_Kullanicilar_Rapor2_TarihAraligi.Controls.Add(Me.dtp_Kullanicilar_Rapor2_Tarih2)
        Me.grb_Kullanicilar_Rapor2_TarihAraligi.Controls.Add(Me.dtp_Kullanicilar_Rapor2_Tarih1)
        Me.grb_Kullanicilar_Rapor2_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Kullanicilar_Rapor2_TarihAraligi.Name = "grb_Kullanicilar_Rapor2_TarihAraligi"
        Me.grb_Kullanicilar_Rapor2_TarihAraligi.Size = New System.Drawing.Size(165, Me.cIntBannerHeight)
        Me.grb_Kullanicilar_Rapor2_TarihAraligi.TabIndex = 6
        Me.grb_Kullanicilar_Rapor2_TarihAraligi.TabStop = False
        Me.grb_Kullanicilar_Rapor2_TarihAraligi.Text = "Tarih Aralığı"
        Me.dtp_Kullanicilar_Rapor2_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Kullanicilar_Rapor2_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Kullanicilar_Rapor2_Tarih2.Name = "dtp_Kullanicilar_Rapor2_Tarih2"
        Me.dtp_Kullanicilar_Rapor2_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Kullanicilar_Rapor2_Tarih2.TabIndex = 1
        Me.dtp_Kullanicilar_Rapor2_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Kullanicilar_Rapor2_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Kullanicilar_Rapor2_Tarih1.Name = "dtp_Kullanicilar_Rapor2_Tarih1"
        Me.dtp_Kullanicilar_Rapor2_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Kullanicilar_Rapor2_Tarih1.TabIndex = 0
        Me.lbl_Kullanicilar_SM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Kullanicilar_SM02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Kullanicilar_SM02.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Kullanicilar_SM02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_SM02.ForeColor = System.Drawing.Color.White
        Me.lbl_Kullanicilar_SM02.Image = CType(resources.GetObject("lbl_Kullanicilar_SM02.Image"), System.Drawing.Image)
        Me.lbl_Kullanicilar_SM02.Location = New System.Drawing.Point(0, 501)
        Me.lbl_Kullanicilar_SM02.Name = "lbl_Kullanicilar_SM02"
        Me.lbl_Kullanicilar_SM02.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Kullanicilar_SM02.TabIndex = 61
        Me.lbl_Kullanicilar_SM02.Tag = "2"
        Me.lbl_Kullanicilar_SM02.Text = " Süre Raporu"
        Me.lbl_Kullanicilar_SM02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnl_Kullanicilar_SM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_Kullanicilar_SM01.Controls.Add(Me.grb_Kullanicilar_Rapor1_Kullanicilar)
        Me.pnl_Kullanicilar_SM01.Controls.Add(Me.grb_Kullanicilar_Rapor1_AramaYonu)
        Me.pnl_Kullanicilar_SM01.Controls.Add(Me.grb_Kullanicilar_Rapor1_AramaTipi)
        Me.pnl_Kullanicilar_SM01.Controls.Add(Me.btn_Kullanicilar_Rapor1_RaporAl)
        Me.pnl_Kullanicilar_SM01.Controls.Add(Me.grb_Kullanicilar_Rapor1_TarihAraligi)
        Me.pnl_Kullanicilar_SM01.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Kullanicilar_SM01.Location = New System.Drawing.Point(0, 37)
        Me.pnl_Kullanicilar_SM01.Name = "pnl_Kullanicilar_SM01"
        Me.pnl_Kullanicilar_SM01.Size = New System.Drawing.Size(180, 464)
        Me.pnl_Kullanicilar_SM01.TabIndex = 60
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.Controls.Add(Me.llb_Kullanicilar_Rapor1_Temizle)
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.Controls.Add(Me.lbl_Kullanicilar_Rapor1_Dummy)
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.Controls.Add(Me.llb_Kullanicilar_Rapor1_TumunuSec)
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.Controls.Add(Me.clb_Kullanicilar_Rapor1_Kullanicilar)
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.Location = New System.Drawing.Point(8, 304)
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.Name = "grb_Kullanicilar_Rapor1_Kullanicilar"
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.Size = New System.Drawing.Size(165, 124)
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.TabIndex = 7
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.TabStop = False
        Me.grb_Kullanicilar_Rapor1_Kullanicilar.Text = "Kullanıcılar"
        Me.llb_Kullanicilar_Rapor1_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_Kullanicilar_Rapor1_Temizle.Name = "llb_Kullanicilar_Rapor1_Temizle"
        Me.llb_Kullanicilar_Rapor1_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_Kullanicilar_Rapor1_Temizle.TabIndex = 3
        Me.llb_Kullanicilar_Rapor1_Temizle.TabStop = True
        Me.llb_Kullanicilar_Rapor1_Temizle.Text = "Temizle"
        Me.llb_Kullanicilar_Rapor1_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Kullanicilar_Rapor1_Dummy.AutoSize = True
        Me.lbl_Kullanicilar_Rapor1_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_Rapor1_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.lbl_Kullanicilar_Rapor1_Dummy.Name = "lbl_Kullanicilar_Rapor1_Dummy"
        Me.lbl_Kullanicilar_Rapor1_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.lbl_Kullanicilar_Rapor1_Dummy.TabIndex = 2
        Me.lbl_Kullanicilar_Rapor1_Dummy.Text = "/"
        Me.llb_Kullanicilar_Rapor1_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_Kullanicilar_Rapor1_TumunuSec.Name = "llb_Kullanicilar_Rapor1_TumunuSec"
        Me.llb_Kullanicilar_Rapor1_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_Kullanicilar_Rapor1_TumunuSec.TabIndex = 1
        Me.llb_Kullanicilar_Rapor1_TumunuSec.TabStop = True
        Me.llb_Kullanicilar_Rapor1_TumunuSec.Text = "Tümünü Seç"
        Me.llb_Kullanicilar_Rapor1_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.clb_Kullanicilar_Rapor1_Kullanicilar.CheckOnClick = True
        Me.clb_Kullanicilar_Rapor1_Kullanicilar.Location = New System.Drawing.Point(8, 16)
        Me.clb_Kullanicilar_Rapor1_Kullanicilar.Name = "clb_Kullanicilar_Rapor1_Kullanicilar"
        Me.clb_Kullanicilar_Rapor1_Kullanicilar.Size = New System.Drawing.Size(148, 79)
        Me.clb_Kullanicilar_Rapor1_Kullanicilar.TabIndex = 0
        Me.grb_Kullanicilar_Rapor1_AramaYonu.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.grb_Kullanicilar_Rapor1_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor1_YonIcdis)
        Me.grb_Kullanicilar_Rapor1_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor1_YonIc)
        Me.grb_Kullanicilar_Rapor1_AramaYonu.Controls.Add(Me.rad_Kullanicilar_Rapor1_YonDis)
        Me.grb_Kullanicilar_Rapor1_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_Kullanicilar_Rapor1_AramaYonu.Name = "grb_Kullanicilar_Rapor1_AramaYonu"
        Me.grb_Kullanicilar_Rapor1_AramaYonu.Size = New System.Drawing.Size(165, Me.cIntBannerHeight)
        Me.grb_Kullanicilar_Rapor1_AramaYonu.TabIndex = 5
        Me.grb_Kullanicilar_Rapor1_AramaYonu.TabStop = False
        Me.grb_Kullanicilar_Rapor1_AramaYonu.Text = "Arama Yönü"
        Me.rad_Kullanicilar_Rapor1_YonIcdis.Checked = True
        Me.rad_Kullanicilar_Rapor1_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_Kullanicilar_Rapor1_YonIcdis.Name = "rad_Kullanicilar_Rapor1_YonIcdis"
        Me.rad_Kullanicilar_Rapor1_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor1_YonIcdis.TabIndex = 0
        Me.rad_Kullanicilar_Rapor1_YonIcdis.TabStop = True
        Me.rad_Kullanicilar_Rapor1_YonIcdis.Text = "Gelen ve Giden"
        Me.rad_Kullanicilar_Rapor1_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_Kullanicilar_Rapor1_YonIc.Name = "rad_Kullanicilar_Rapor1_YonIc"
        Me.rad_Kullanicilar_Rapor1_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor1_YonIc.TabIndex = 1
        Me.rad_Kullanicilar_Rapor1_YonIc.Text = "Gelen"
        Me.rad_Kullanicilar_Rapor1_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_Kullanicilar_Rapor1_YonDis.Name = "rad_Kullanicilar_Rapor1_YonDis"
        Me.rad_Kullanicilar_Rapor1_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_Kullanicilar_Rapor1_YonDis.TabIndex = 2
        Me.rad_Kullanicilar_Rapor1_YonDis.Text = "Giden"
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor1_TelekomServisleri)
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor1_MesajServisleri)
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor1_ISPServisleri)
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor1_UcretsizServisler)
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor1_CepTelefonu)
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor1_Milletlerarasi)
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor1_Sehirlerarasi)
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Controls.Add(Me.chk_Kullanicilar_Rapor1_Sehirici)
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Name = "grb_Kullanicilar_Rapor1_AramaTipi"
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_Kullanicilar_Rapor1_AramaTipi.TabIndex = 4
        Me.grb_Kullanicilar_Rapor1_AramaTipi.TabStop = False
        Me.grb_Kullanicilar_Rapor1_AramaTipi.Text = "Arama Tipi"
        Me.chk_Kullanicilar_Rapor1_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_Kullanicilar_Rapor1_TelekomServisleri.Name = "chk_Kullanicilar_Rapor1_TelekomServisleri"
        Me.chk_Kullanicilar_Rapor1_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor1_TelekomServisleri.TabIndex = 7
        Me.chk_Kullanicilar_Rapor1_TelekomServisleri.Text = "Telekom Servisleri"
        Me.chk_Kullanicilar_Rapor1_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_Kullanicilar_Rapor1_MesajServisleri.Name = "chk_Kullanicilar_Rapor1_MesajServisleri"
        Me.chk_Kullanicilar_Rapor1_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor1_MesajServisleri.TabIndex = 6
        Me.chk_Kullanicilar_Rapor1_MesajServisleri.Text = "Mesaj Servisleri"
        Me.chk_Kullanicilar_Rapor1_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_Kullanicilar_Rapor1_ISPServisleri.Name = "chk_Kullanicilar_Rapor1_ISPServisleri"
        Me.chk_Kullanicilar_Rapor1_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor1_ISPServisleri.TabIndex = 5
        Me.chk_Kullanicilar_Rapor1_ISPServisleri.Text = "ISP Servisleri"
        Me.chk_Kullanicilar_Rapor1_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_Kullanicilar_Rapor1_UcretsizServisler.Name = "chk_Kullanicilar_Rapor1_UcretsizServisler"
        Me.chk_Kullanicilar_Rapor1_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor1_UcretsizServisler.TabIndex = 4
        Me.chk_Kullanicilar_Rapor1_UcretsizServisler.Text = "Ücretsiz Servisler"
        Me.chk_Kullanicilar_Rapor1_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_Kullanicilar_Rapor1_CepTelefonu.Name = "chk_Kullanicilar_Rapor1_CepTelefonu"
        Me.chk_Kullanicilar_Rapor1_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor1_CepTelefonu.TabIndex = 3
        Me.chk_Kullanicilar_Rapor1_CepTelefonu.Text = "Cep Telefonu"
        Me.chk_Kullanicilar_Rapor1_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_Kullanicilar_Rapor1_Milletlerarasi.Name = "chk_Kullanicilar_Rapor1_Milletlerarasi"
        Me.chk_Kullanicilar_Rapor1_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor1_Milletlerarasi.TabIndex = 2
        Me.chk_Kullanicilar_Rapor1_Milletlerarasi.Text = "Milletlerarası"
        Me.chk_Kullanicilar_Rapor1_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_Kullanicilar_Rapor1_Sehirlerarasi.Name = "chk_Kullanicilar_Rapor1_Sehirlerarasi"
        Me.chk_Kullanicilar_Rapor1_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor1_Sehirlerarasi.TabIndex = 1
        Me.chk_Kullanicilar_Rapor1_Sehirlerarasi.Text = "Şehirlerarası"
        Me.chk_Kullanicilar_Rapor1_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_Kullanicilar_Rapor1_Sehirici.Name = "chk_Kullanicilar_Rapor1_Sehirici"
        Me.chk_Kullanicilar_Rapor1_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_Kullanicilar_Rapor1_Sehirici.TabIndex = 0
        Me.chk_Kullanicilar_Rapor1_Sehirici.Text = "Şehiriçi"
        Me.btn_Kullanicilar_Rapor1_RaporAl.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.btn_Kullanicilar_Rapor1_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Kullanicilar_Rapor1_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_Kullanicilar_Rapor1_RaporAl.Location = New System.Drawing.Point(60, 432)
        Me.btn_Kullanicilar_Rapor1_RaporAl.Name = "btn_Kullanicilar_Rapor1_RaporAl"
        Me.btn_Kullanicilar_Rapor1_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_Kullanicilar_Rapor1_RaporAl.TabIndex = 2
        Me.btn_Kullanicilar_Rapor1_RaporAl.Text = "Raporu Hazırla"
        Me.grb_Kullanicilar_Rapor1_TarihAraligi.Anchor = System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left
        Me.grb_Kullanicilar_Rapor1_TarihAraligi.Controls.Add(Me.dtp_Kullanicilar_Rapor1_Tarih2)
        Me.grb_Kullanicilar_Rapor1_TarihAraligi.Controls.Add(Me.dtp_Kullanicilar_Rapor1_Tarih1)
        Me.grb_Kullanicilar_Rapor1_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_Kullanicilar_Rapor1_TarihAraligi.Name = "grb_Kullanicilar_Rapor1_TarihAraligi"
        Me.grb_Kullanicilar_Rapor1_TarihAraligi.Size = New System.Drawing.Size(165, Me.cIntBannerHeight)
        Me.grb_Kullanicilar_Rapor1_TarihAraligi.TabIndex = 0
        Me.grb_Kullanicilar_Rapor1_TarihAraligi.TabStop = False
        Me.grb_Kullanicilar_Rapor1_TarihAraligi.Text = "Tarih Aralığı"
        Me.dtp_Kullanicilar_Rapor1_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Kullanicilar_Rapor1_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_Kullanicilar_Rapor1_Tarih2.Name = "dtp_Kullanicilar_Rapor1_Tarih2"
        Me.dtp_Kullanicilar_Rapor1_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Kullanicilar_Rapor1_Tarih2.TabIndex = 1
        Me.dtp_Kullanicilar_Rapor1_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_Kullanicilar_Rapor1_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_Kullanicilar_Rapor1_Tarih1.Name = "dtp_Kullanicilar_Rapor1_Tarih1"
        Me.dtp_Kullanicilar_Rapor1_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_Kullanicilar_Rapor1_Tarih1.TabIndex = 0
        Me.lbl_Kullanicilar_SM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Kullanicilar_SM01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Kullanicilar_SM01.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Kullanicilar_SM01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_SM01.ForeColor = System.Drawing.Color.White
        Me.lbl_Kullanicilar_SM01.Image = CType(resources.GetObject("lbl_Kullanicilar_SM01.Image"), System.Drawing.Image)
        Me.lbl_Kullanicilar_SM01.Location = New System.Drawing.Point(0, 13)
        Me.lbl_Kullanicilar_SM01.Name = "lbl_Kullanicilar_SM01"
        Me.lbl_Kullanicilar_SM01.Size = New System.Drawing.Size(180, 24)
        Me.lbl_Kullanicilar_SM01.TabIndex = 59
        Me.lbl_Kullanicilar_SM01.Tag = "1"
        Me.lbl_Kullanicilar_SM01.Text = " Ücret Raporu"
        Me.lbl_Kullanicilar_SM01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_Kullanicilar_SM_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Kullanicilar_SM_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Kullanicilar_SM_Top.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Kullanicilar_SM_Top.ForeColor = System.Drawing.Color.White
        Me.lbl_Kullanicilar_SM_Top.Image = CType(resources.GetObject("lbl_Kullanicilar_SM_Top.Image"), System.Drawing.Image)
        Me.lbl_Kullanicilar_SM_Top.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Kullanicilar_SM_Top.Name = "lbl_Kullanicilar_SM_Top"
        Me.lbl_Kullanicilar_SM_Top.Size = New System.Drawing.Size(180, 13)
        Me.lbl_Kullanicilar_SM_Top.TabIndex = 58
        Me.lbl_Kullanicilar_SM_Top.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.pnl_Hatlar.AutoScroll = True
        Me.pnl_Hatlar.AutoScrollMinSize = New System.Drawing.Size(700, 5000)
        Me.pnl_Hatlar.BackColor = System.Drawing.Color.White
        Me.pnl_Hatlar.Controls.Add(Me.pnl_Hatlar_Bottom)
        Me.pnl_Hatlar.Controls.Add(Me.pnl_Hatlar_Top)
        Me.pnl_Hatlar.Controls.Add(Me.pnl_Hatlar_SlideMenu)
        Me.pnl_Hatlar.Location = New System.Drawing.Point(120, 480)
        Me.pnl_Hatlar.Name = "pnl_Hatlar"
        Me.pnl_Hatlar.Size = New System.Drawing.Size(608, 48)
        Me.pnl_Hatlar.TabIndex = 31
        Me.pnl_Hatlar.Tag = "Hatlar"
        Me.pnl_Hatlar_Bottom.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Hatlar_Bottom.Location = New System.Drawing.Point(0, 334)
        Me.pnl_Hatlar_Bottom.Name = "pnl_Hatlar_Bottom"
        Me.pnl_Hatlar_Bottom.Size = New System.Drawing.Size(700, 40)
        Me.pnl_Hatlar_Bottom.TabIndex = 29
        Me.pnl_Hatlar_Top.Controls.Add(Me.pnl_Hatlar_HatBorder)
        Me.pnl_Hatlar_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Hatlar_Top.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Hatlar_Top.Name = "pnl_Hatlar_Top"
        Me.pnl_Hatlar_Top.Size = New System.Drawing.Size(700, 334)
        Me.pnl_Hatlar_Top.TabIndex = 28
        Me.pnl_Hatlar_HatBorder.Controls.Add(Me.Panel14)
        Me.pnl_Hatlar_HatBorder.Controls.Add(Me.Panel54)
        Me.pnl_Hatlar_HatBorder.Controls.Add(Me.Panel55)
        Me.pnl_Hatlar_HatBorder.Controls.Add(Me.Panel56)
        Me.pnl_Hatlar_HatBorder.Location = New System.Drawing.Point(12, 12)
        Me.pnl_Hatlar_HatBorder.Name = "pnl_Hatlar_HatBorder"
        Me.pnl_Hatlar_HatBorder.Size = New System.Drawing.Size(688, 310)
        Me.pnl_Hatlar_HatBorder.TabIndex = 27
        Me.Panel14.Controls.Add(Me.Panel41)
        Me.Panel14.Controls.Add(Me.Panel52)
        Me.Panel14.Controls.Add(Me.Panel53)
        Me.Panel14.Controls.Add(Me.mct_Hatlar_Hat)
        Me.Panel14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel14.Location = New System.Drawing.Point(0, 35)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(688, 260)
        Me.Panel14.TabIndex = 3
        Me.Panel41.BackColor = System.Drawing.Color.FromArgb(CType(CType(164, Byte), Integer), CType(CType(171, Byte), Integer), CType(CType(198, Byte), Integer))
        Me.Panel41.Controls.Add(Me.pnl_Hatlar_HatInfoArea)
        Me.Panel41.Controls.Add(Me.Panel50)
        Me.Panel41.Controls.Add(Me.Panel51)
        Me.Panel41.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel41.Location = New System.Drawing.Point(496, 0)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(178, 260)
        Me.Panel41.TabIndex = 2
        Me.pnl_Hatlar_HatInfoArea.Controls.Add(Me.lbl_Hatlar_HatInfo)
        Me.pnl_Hatlar_HatInfoArea.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Hatlar_HatInfoArea.DockPadding.All = 5
        Me.pnl_Hatlar_HatInfoArea.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.pnl_Hatlar_HatInfoArea.Location = New System.Drawing.Point(0, 78)
        Me.pnl_Hatlar_HatInfoArea.Name = "pnl_Hatlar_HatInfoArea"
        Me.pnl_Hatlar_HatInfoArea.Size = New System.Drawing.Size(178, 155)
        Me.pnl_Hatlar_HatInfoArea.TabIndex = 4
        Me.lbl_Hatlar_HatInfo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_HatInfo.ForeColor = System.Drawing.Color.White
        Me.lbl_Hatlar_HatInfo.Location = New System.Drawing.Point(4, 0)
        Me.lbl_Hatlar_HatInfo.Name = "lbl_Hatlar_HatInfo"
        Me.lbl_Hatlar_HatInfo.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Hatlar_HatInfo.TabIndex = 0
        Me.Panel50.Controls.Add(Me.PictureBox28)
        Me.Panel50.Controls.Add(Me.lbl_Hatlar_HatInfoScrollDown)
        Me.Panel50.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel50.Location = New System.Drawing.Point(0, 233)
        Me.Panel50.Name = "Panel50"
        Me.Panel50.Size = New System.Drawing.Size(178, 27)
        Me.Panel50.TabIndex = 3
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(178, 2)
        Me.PictureBox28.TabIndex = 21
        Me.PictureBox28.TabStop = False
        Me.lbl_Hatlar_HatInfoScrollDown.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Hatlar_HatInfoScrollDown.Image = CType(resources.GetObject("lbl_Hatlar_HatInfoScrollDown.Image"), System.Drawing.Image)
        Me.lbl_Hatlar_HatInfoScrollDown.Location = New System.Drawing.Point(51, 6)
        Me.lbl_Hatlar_HatInfoScrollDown.Name = "lbl_Hatlar_HatInfoScrollDown"
        Me.lbl_Hatlar_HatInfoScrollDown.Size = New System.Drawing.Size(77, 16)
        Me.lbl_Hatlar_HatInfoScrollDown.TabIndex = 2
        Me.lbl_Hatlar_HatInfoScrollDown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel51.Controls.Add(Me.PictureBox30)
        Me.Panel51.Controls.Add(Me.PictureBox29)
        Me.Panel51.Controls.Add(Me.Panel62)
        Me.Panel51.Controls.Add(Me.btn_Hatlar_HatCurrent)
        Me.Panel51.Controls.Add(Me.btn_Hatlar_HatNext)
        Me.Panel51.Controls.Add(Me.btn_Hatlar_HatPrevious)
        Me.Panel51.Controls.Add(Me.lbl_Hatlar_HatInfoHead)
        Me.Panel51.Controls.Add(Me.rad_Hatlar_HatTypeAmount)
        Me.Panel51.Controls.Add(Me.rad_Hatlar_HatTypeDuration)
        Me.Panel51.Controls.Add(Me.rad_Hatlar_HatTypeCost)
        Me.Panel51.Controls.Add(Me.lbl_Hatlar_HatInfoScrollUp)
        Me.Panel51.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel51.Location = New System.Drawing.Point(0, 0)
        Me.Panel51.Name = "Panel51"
        Me.Panel51.Size = New System.Drawing.Size(178, 78)
        Me.Panel51.TabIndex = 2
        Me.PictureBox30.Image = CType(resources.GetObject("PictureBox30.Image"), System.Drawing.Image)
        Me.PictureBox30.Location = New System.Drawing.Point(0, 76)
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.Size = New System.Drawing.Size(178, 2)
        Me.PictureBox30.TabIndex = 26
        Me.PictureBox30.TabStop = False
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(0, 48)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(178, 3)
        Me.PictureBox29.TabIndex = 25
        Me.PictureBox29.TabStop = False
        Me.Panel62.BackColor = System.Drawing.Color.FromArgb(CType(CType(228, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.Panel62.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel62.Location = New System.Drawing.Point(0, 0)
        Me.Panel62.Name = "Panel62"
        Me.Panel62.Size = New System.Drawing.Size(178, 1)
        Me.Panel62.TabIndex = 24
        Me.btn_Hatlar_HatCurrent.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Hatlar_HatCurrent.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Hatlar_HatCurrent.ForeColor = System.Drawing.Color.White
        Me.btn_Hatlar_HatCurrent.Image = CType(resources.GetObject("btn_Hatlar_HatCurrent.Image"), System.Drawing.Image)
        Me.btn_Hatlar_HatCurrent.Location = New System.Drawing.Point(32, 4)
        Me.btn_Hatlar_HatCurrent.Name = "btn_Hatlar_HatCurrent"
        Me.btn_Hatlar_HatCurrent.Size = New System.Drawing.Size(24, 24)
        Me.btn_Hatlar_HatCurrent.TabIndex = 1
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Hatlar_HatCurrent, "İçinde Bulunduğunuz Ay")
        Me.btn_Hatlar_HatNext.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Hatlar_HatNext.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Hatlar_HatNext.ForeColor = System.Drawing.Color.White
        Me.btn_Hatlar_HatNext.Image = CType(resources.GetObject("btn_Hatlar_HatNext.Image"), System.Drawing.Image)
        Me.btn_Hatlar_HatNext.Location = New System.Drawing.Point(60, 4)
        Me.btn_Hatlar_HatNext.Name = "btn_Hatlar_HatNext"
        Me.btn_Hatlar_HatNext.Size = New System.Drawing.Size(24, 24)
        Me.btn_Hatlar_HatNext.TabIndex = 2
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Hatlar_HatNext, "Sonraki Ay")
        Me.btn_Hatlar_HatPrevious.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Hatlar_HatPrevious.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.btn_Hatlar_HatPrevious.ForeColor = System.Drawing.Color.White
        Me.btn_Hatlar_HatPrevious.Image = CType(resources.GetObject("btn_Hatlar_HatPrevious.Image"), System.Drawing.Image)
        Me.btn_Hatlar_HatPrevious.Location = New System.Drawing.Point(4, 4)
        Me.btn_Hatlar_HatPrevious.Name = "btn_Hatlar_HatPrevious"
        Me.btn_Hatlar_HatPrevious.Size = New System.Drawing.Size(24, 24)
        Me.btn_Hatlar_HatPrevious.TabIndex = 0
        Me.ttp_ShortDesc.SetToolTip(Me.btn_Hatlar_HatPrevious, "Önceki Ay")
        Me.lbl_Hatlar_HatInfoHead.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_HatInfoHead.ForeColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(75, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.lbl_Hatlar_HatInfoHead.Location = New System.Drawing.Point(3, 34)
        Me.lbl_Hatlar_HatInfoHead.Name = "lbl_Hatlar_HatInfoHead"
        Me.lbl_Hatlar_HatInfoHead.Size = New System.Drawing.Size(172, 12)
        Me.lbl_Hatlar_HatInfoHead.TabIndex = 19
        Me.lbl_Hatlar_HatInfoHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rad_Hatlar_HatTypeAmount.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Hatlar_HatTypeAmount.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.rad_Hatlar_HatTypeAmount.Image = CType(resources.GetObject("rad_Hatlar_HatTypeAmount.Image"), System.Drawing.Image)
        Me.rad_Hatlar_HatTypeAmount.Location = New System.Drawing.Point(151, 4)
        Me.rad_Hatlar_HatTypeAmount.Name = "rad_Hatlar_HatTypeAmount"
        Me.rad_Hatlar_HatTypeAmount.Size = New System.Drawing.Size(24, 24)
        Me.rad_Hatlar_HatTypeAmount.TabIndex = 5
        Me.rad_Hatlar_HatTypeAmount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Hatlar_HatTypeAmount, "Adet")
        Me.rad_Hatlar_HatTypeDuration.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Hatlar_HatTypeDuration.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.rad_Hatlar_HatTypeDuration.Image = CType(resources.GetObject("rad_Hatlar_HatTypeDuration.Image"), System.Drawing.Image)
        Me.rad_Hatlar_HatTypeDuration.Location = New System.Drawing.Point(123, 4)
        Me.rad_Hatlar_HatTypeDuration.Name = "rad_Hatlar_HatTypeDuration"
        Me.rad_Hatlar_HatTypeDuration.Size = New System.Drawing.Size(24, 24)
        Me.rad_Hatlar_HatTypeDuration.TabIndex = 4
        Me.rad_Hatlar_HatTypeDuration.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Hatlar_HatTypeDuration, "Süre")
        Me.rad_Hatlar_HatTypeCost.Appearance = System.Windows.Forms.Appearance.Button
        Me.rad_Hatlar_HatTypeCost.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.rad_Hatlar_HatTypeCost.Checked = True
        Me.rad_Hatlar_HatTypeCost.Image = CType(resources.GetObject("rad_Hatlar_HatTypeCost.Image"), System.Drawing.Image)
        Me.rad_Hatlar_HatTypeCost.Location = New System.Drawing.Point(95, 4)
        Me.rad_Hatlar_HatTypeCost.Name = "rad_Hatlar_HatTypeCost"
        Me.rad_Hatlar_HatTypeCost.Size = New System.Drawing.Size(24, 24)
        Me.rad_Hatlar_HatTypeCost.TabIndex = 3
        Me.rad_Hatlar_HatTypeCost.TabStop = True
        Me.rad_Hatlar_HatTypeCost.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ttp_ShortDesc.SetToolTip(Me.rad_Hatlar_HatTypeCost, "Ücret")
        Me.lbl_Hatlar_HatInfoScrollUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Hatlar_HatInfoScrollUp.Image = CType(resources.GetObject("lbl_Hatlar_HatInfoScrollUp.Image"), System.Drawing.Image)
        Me.lbl_Hatlar_HatInfoScrollUp.Location = New System.Drawing.Point(51, 56)
        Me.lbl_Hatlar_HatInfoScrollUp.Name = "lbl_Hatlar_HatInfoScrollUp"
        Me.lbl_Hatlar_HatInfoScrollUp.Size = New System.Drawing.Size(77, 16)
        Me.lbl_Hatlar_HatInfoScrollUp.TabIndex = 3
        Me.lbl_Hatlar_HatInfoScrollUp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Panel52.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel52.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel52.Location = New System.Drawing.Point(674, 0)
        Me.Panel52.Name = "Panel52"
        Me.Panel52.Size = New System.Drawing.Size(14, 260)
        Me.Panel52.TabIndex = 1
        Me.Panel53.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel53.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel53.Location = New System.Drawing.Point(0, 0)
        Me.Panel53.Name = "Panel53"
        Me.Panel53.Size = New System.Drawing.Size(14, 260)
        Me.Panel53.TabIndex = 0
        Me.mct_Hatlar_Hat.Location = New System.Drawing.Point(16, 4)
        Me.mct_Hatlar_Hat.Name = "mct_Hatlar_Hat"
        Me.mct_Hatlar_Hat.ShowLegend = False
        Me.mct_Hatlar_Hat.Size = New System.Drawing.Size(476, 272)
        Me.mct_Hatlar_Hat.TabIndex = 23
        Me.Panel54.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel54.Controls.Add(Me.PictureBox7)
        Me.Panel54.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel54.Location = New System.Drawing.Point(0, 295)
        Me.Panel54.Name = "Panel54"
        Me.Panel54.Size = New System.Drawing.Size(688, 15)
        Me.Panel54.TabIndex = 2
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(14, 15)
        Me.PictureBox7.TabIndex = 0
        Me.PictureBox7.TabStop = False
        Me.Panel55.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.Panel55.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel55.Location = New System.Drawing.Point(0, 21)
        Me.Panel55.Name = "Panel55"
        Me.Panel55.Size = New System.Drawing.Size(688, 14)
        Me.Panel55.TabIndex = 1
        Me.Panel56.Controls.Add(Me.PictureBox8)
        Me.Panel56.Controls.Add(Me.lbl_Hatlar_Hat)
        Me.Panel56.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel56.Location = New System.Drawing.Point(0, 0)
        Me.Panel56.Name = "Panel56"
        Me.Panel56.Size = New System.Drawing.Size(688, 21)
        Me.Panel56.TabIndex = 0
        Me.PictureBox8.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(480, 0)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(20, 21)
        Me.PictureBox8.TabIndex = 2
        Me.PictureBox8.TabStop = False
        Me.lbl_Hatlar_Hat.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lbl_Hatlar_Hat.Dock = System.Windows.Forms.DockStyle.Left
        Me.lbl_Hatlar_Hat.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Hatlar_Hat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(104, Byte), Integer), CType(CType(111, Byte), Integer), CType(CType(138, Byte), Integer))
        Me.lbl_Hatlar_Hat.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Hatlar_Hat.Name = "lbl_Hatlar_Hat"
        Me.lbl_Hatlar_Hat.Size = New System.Drawing.Size(480, 21)
        Me.lbl_Hatlar_Hat.TabIndex = 0
        Me.lbl_Hatlar_Hat.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.pnl_Hatlar_SlideMenu.Controls.Add(Me.lbl_Hatlar_SM_Dummy)
        Me.pnl_Hatlar_SlideMenu.Controls.Add(Me.pnl_Hatlar_SM04)
        Me.pnl_Hatlar_SlideMenu.Controls.Add(Me.lbl_Hatlar_SM04)
        Me.pnl_Hatlar_SlideMenu.Controls.Add(Me.pnl_Hatlar_SM03)
        Me.pnl_Hatlar_SlideMenu.Controls.Add(Me.lbl_Hatlar_SM03)
        Me.pnl_Hatlar_SlideMenu.Controls.Add(Me.pnl_Hatlar_SM02)
        Me.pnl_Hatlar_SlideMenu.Controls.Add(Me.lbl_Hatlar_SM02)
        Me.pnl_Hatlar_SlideMenu.Controls.Add(Me.pnl_Hatlar_SM01)
        Me.pnl_Hatlar_SlideMenu.Controls.Add(Me.lbl_Hatlar_SM01)
        Me.pnl_Hatlar_SlideMenu.Controls.Add(Me.lbl_Hatlar_SM_Top)
        Me.pnl_Hatlar_SlideMenu.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl_Hatlar_SlideMenu.Location = New System.Drawing.Point(700, 0)
        Me.pnl_Hatlar_SlideMenu.Name = "pnl_Hatlar_SlideMenu"
        Me.pnl_Hatlar_SlideMenu.Size = New System.Drawing.Size(180, 5000)
        Me.pnl_Hatlar_SlideMenu.TabIndex = 27
        Me.lbl_Hatlar_SM_Dummy.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_Hatlar_SM_Dummy.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Hatlar_SM_Dummy.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
    End Sub
#End Region
End Class
