Imports System.Resources

Partial Public Class frm_Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()

        Dim reses As ResourceManager

        reses = New ResourceManager(GetType(frm_Main))

        'grb_KullaniciKodlari_Rapor2_AramaYonu
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor2_YonIcdis)
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor2_YonIc)
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor2_YonDis)
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.Name = "grb_KullaniciKodlari_Rapor2_AramaYonu"
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.TabIndex = 9
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.TabStop = False
        Me.grb_KullaniciKodlari_Rapor2_AramaYonu.Text = "Arama Yönü"
        'rad_KullaniciKodlari_Rapor2_YonIcdis
        Me.rad_KullaniciKodlari_Rapor2_YonIcdis.Checked = True
        Me.rad_KullaniciKodlari_Rapor2_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_KullaniciKodlari_Rapor2_YonIcdis.Name = "rad_KullaniciKodlari_Rapor2_YonIcdis"
        Me.rad_KullaniciKodlari_Rapor2_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor2_YonIcdis.TabIndex = 0
        Me.rad_KullaniciKodlari_Rapor2_YonIcdis.TabStop = True
        Me.rad_KullaniciKodlari_Rapor2_YonIcdis.Text = "Gelen ve Giden"
        'rad_KullaniciKodlari_Rapor2_YonIc
        Me.rad_KullaniciKodlari_Rapor2_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_KullaniciKodlari_Rapor2_YonIc.Name = "rad_KullaniciKodlari_Rapor2_YonIc"
        Me.rad_KullaniciKodlari_Rapor2_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor2_YonIc.TabIndex = 1
        Me.rad_KullaniciKodlari_Rapor2_YonIc.Text = "Gelen"
        'rad_KullaniciKodlari_Rapor2_YonDis
        Me.rad_KullaniciKodlari_Rapor2_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_KullaniciKodlari_Rapor2_YonDis.Name = "rad_KullaniciKodlari_Rapor2_YonDis"
        Me.rad_KullaniciKodlari_Rapor2_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor2_YonDis.TabIndex = 2
        Me.rad_KullaniciKodlari_Rapor2_YonDis.Text = "Giden"
        'grb_KullaniciKodlari_Rapor2_AramaTipi
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor2_TelekomServisleri)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor2_MesajServisleri)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor2_ISPServisleri)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor2_UcretsizServisler)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor2_CepTelefonu)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor2_Milletlerarasi)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor2_Sehirlerarasi)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor2_Sehirici)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Name = "grb_KullaniciKodlari_Rapor2_AramaTipi"
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.TabIndex = 8
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.TabStop = False
        Me.grb_KullaniciKodlari_Rapor2_AramaTipi.Text = "Arama Tipi"
        'chk_KullaniciKodlari_Rapor2_TelekomServisleri
        Me.chk_KullaniciKodlari_Rapor2_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_KullaniciKodlari_Rapor2_TelekomServisleri.Name = "chk_KullaniciKodlari_Rapor2_TelekomServisleri"
        Me.chk_KullaniciKodlari_Rapor2_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor2_TelekomServisleri.TabIndex = 7
        Me.chk_KullaniciKodlari_Rapor2_TelekomServisleri.Text = "Telekom Servisleri"
        'chk_KullaniciKodlari_Rapor2_MesajServisleri
        Me.chk_KullaniciKodlari_Rapor2_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_KullaniciKodlari_Rapor2_MesajServisleri.Name = "chk_KullaniciKodlari_Rapor2_MesajServisleri"
        Me.chk_KullaniciKodlari_Rapor2_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor2_MesajServisleri.TabIndex = 6
        Me.chk_KullaniciKodlari_Rapor2_MesajServisleri.Text = "Mesaj Servisleri"
        'chk_KullaniciKodlari_Rapor2_ISPServisleri
        Me.chk_KullaniciKodlari_Rapor2_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_KullaniciKodlari_Rapor2_ISPServisleri.Name = "chk_KullaniciKodlari_Rapor2_ISPServisleri"
        Me.chk_KullaniciKodlari_Rapor2_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor2_ISPServisleri.TabIndex = 5
        Me.chk_KullaniciKodlari_Rapor2_ISPServisleri.Text = "ISP Servisleri"
        'chk_KullaniciKodlari_Rapor2_UcretsizServisler
        Me.chk_KullaniciKodlari_Rapor2_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_KullaniciKodlari_Rapor2_UcretsizServisler.Name = "chk_KullaniciKodlari_Rapor2_UcretsizServisler"
        Me.chk_KullaniciKodlari_Rapor2_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor2_UcretsizServisler.TabIndex = 4
        Me.chk_KullaniciKodlari_Rapor2_UcretsizServisler.Text = "Ücretsiz Servisler"
        'chk_KullaniciKodlari_Rapor2_CepTelefonu
        Me.chk_KullaniciKodlari_Rapor2_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_KullaniciKodlari_Rapor2_CepTelefonu.Name = "chk_KullaniciKodlari_Rapor2_CepTelefonu"
        Me.chk_KullaniciKodlari_Rapor2_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor2_CepTelefonu.TabIndex = 3
        Me.chk_KullaniciKodlari_Rapor2_CepTelefonu.Text = "Cep Telefonu"
        'chk_KullaniciKodlari_Rapor2_Milletlerarasi
        Me.chk_KullaniciKodlari_Rapor2_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_KullaniciKodlari_Rapor2_Milletlerarasi.Name = "chk_KullaniciKodlari_Rapor2_Milletlerarasi"
        Me.chk_KullaniciKodlari_Rapor2_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor2_Milletlerarasi.TabIndex = 2
        Me.chk_KullaniciKodlari_Rapor2_Milletlerarasi.Text = "Milletlerarası"
        'chk_KullaniciKodlari_Rapor2_Sehirlerarasi
        Me.chk_KullaniciKodlari_Rapor2_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_KullaniciKodlari_Rapor2_Sehirlerarasi.Name = "chk_KullaniciKodlari_Rapor2_Sehirlerarasi"
        Me.chk_KullaniciKodlari_Rapor2_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor2_Sehirlerarasi.TabIndex = 1
        Me.chk_KullaniciKodlari_Rapor2_Sehirlerarasi.Text = "Şehirlerarası"
        'chk_KullaniciKodlari_Rapor2_Sehirici
        Me.chk_KullaniciKodlari_Rapor2_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_KullaniciKodlari_Rapor2_Sehirici.Name = "chk_KullaniciKodlari_Rapor2_Sehirici"
        Me.chk_KullaniciKodlari_Rapor2_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor2_Sehirici.TabIndex = 0
        Me.chk_KullaniciKodlari_Rapor2_Sehirici.Text = "Şehiriçi"
        'btn_KullaniciKodlari_Rapor2_RaporAl
        Me.btn_KullaniciKodlari_Rapor2_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_KullaniciKodlari_Rapor2_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_KullaniciKodlari_Rapor2_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_KullaniciKodlari_Rapor2_RaporAl.Location = New System.Drawing.Point(60, 434)
        Me.btn_KullaniciKodlari_Rapor2_RaporAl.Name = "btn_KullaniciKodlari_Rapor2_RaporAl"
        Me.btn_KullaniciKodlari_Rapor2_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_KullaniciKodlari_Rapor2_RaporAl.TabIndex = 7
        Me.btn_KullaniciKodlari_Rapor2_RaporAl.Text = "Raporu Hazırla"
        'grb_KullaniciKodlari_Rapor2_TarihAraligi
        Me.grb_KullaniciKodlari_Rapor2_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor2_TarihAraligi.Controls.Add(Me.dtp_KullaniciKodlari_Rapor2_Tarih2)
        Me.grb_KullaniciKodlari_Rapor2_TarihAraligi.Controls.Add(Me.dtp_KullaniciKodlari_Rapor2_Tarih1)
        Me.grb_KullaniciKodlari_Rapor2_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_KullaniciKodlari_Rapor2_TarihAraligi.Name = "grb_KullaniciKodlari_Rapor2_TarihAraligi"
        Me.grb_KullaniciKodlari_Rapor2_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_KullaniciKodlari_Rapor2_TarihAraligi.TabIndex = 6
        Me.grb_KullaniciKodlari_Rapor2_TarihAraligi.TabStop = False
        Me.grb_KullaniciKodlari_Rapor2_TarihAraligi.Text = "Tarih Aralığı"
        'dtp_KullaniciKodlari_Rapor2_Tarih2
        Me.dtp_KullaniciKodlari_Rapor2_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_KullaniciKodlari_Rapor2_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_KullaniciKodlari_Rapor2_Tarih2.Name = "dtp_KullaniciKodlari_Rapor2_Tarih2"
        Me.dtp_KullaniciKodlari_Rapor2_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_KullaniciKodlari_Rapor2_Tarih2.TabIndex = 1
        'dtp_KullaniciKodlari_Rapor2_Tarih1
        Me.dtp_KullaniciKodlari_Rapor2_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_KullaniciKodlari_Rapor2_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_KullaniciKodlari_Rapor2_Tarih1.Name = "dtp_KullaniciKodlari_Rapor2_Tarih1"
        Me.dtp_KullaniciKodlari_Rapor2_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_KullaniciKodlari_Rapor2_Tarih1.TabIndex = 0
        'lbl_KullaniciKodlari_SM02
        Me.lbl_KullaniciKodlari_SM02.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_KullaniciKodlari_SM02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_KullaniciKodlari_SM02.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_KullaniciKodlari_SM02.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_KullaniciKodlari_SM02.ForeColor = System.Drawing.Color.White
        Me.lbl_KullaniciKodlari_SM02.Image = CType(reses.GetObject("lbl_KullaniciKodlari_SM02.Image"), System.Drawing.Image)
        Me.lbl_KullaniciKodlari_SM02.Location = New System.Drawing.Point(0, 501)
        Me.lbl_KullaniciKodlari_SM02.Name = "lbl_KullaniciKodlari_SM02"
        Me.lbl_KullaniciKodlari_SM02.Size = New System.Drawing.Size(180, 24)
        Me.lbl_KullaniciKodlari_SM02.TabIndex = 62
        Me.lbl_KullaniciKodlari_SM02.Tag = "2"
        Me.lbl_KullaniciKodlari_SM02.Text = " Süre Raporu"
        Me.lbl_KullaniciKodlari_SM02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnl_KullaniciKodlari_SM01
        Me.pnl_KullaniciKodlari_SM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(200, Byte), Integer), CType(CType(215, Byte), Integer))
        Me.pnl_KullaniciKodlari_SM01.Controls.Add(Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari)
        Me.pnl_KullaniciKodlari_SM01.Controls.Add(Me.grb_KullaniciKodlari_Rapor1_AramaYonu)
        Me.pnl_KullaniciKodlari_SM01.Controls.Add(Me.grb_KullaniciKodlari_Rapor1_AramaTipi)
        Me.pnl_KullaniciKodlari_SM01.Controls.Add(Me.btn_KullaniciKodlari_Rapor1_RaporAl)
        Me.pnl_KullaniciKodlari_SM01.Controls.Add(Me.grb_KullaniciKodlari_Rapor1_TarihAraligi)
        Me.pnl_KullaniciKodlari_SM01.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_KullaniciKodlari_SM01.Location = New System.Drawing.Point(0, 37)
        Me.pnl_KullaniciKodlari_SM01.Name = "pnl_KullaniciKodlari_SM01"
        Me.pnl_KullaniciKodlari_SM01.Size = New System.Drawing.Size(180, 464)
        Me.pnl_KullaniciKodlari_SM01.TabIndex = 61
        'grb_KullaniciKodlari_Rapor1_KullaniciKodlari
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.Controls.Add(Me.llb_KullaniciKodlari_Rapor1_Temizle)
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.Controls.Add(Me.llb_KullaniciKodlari_Rapor1_Dummy)
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.Controls.Add(Me.llb_KullaniciKodlari_Rapor1_TumunuSec)
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.Controls.Add(Me.clb_KullaniciKodlari_Rapor1_KullaniciKodlari)
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.Location = New System.Drawing.Point(8, 304)
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.Name = "grb_KullaniciKodlari_Rapor1_KullaniciKodlari"
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.Size = New System.Drawing.Size(165, 124)
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.TabIndex = 8
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.TabStop = False
        Me.grb_KullaniciKodlari_Rapor1_KullaniciKodlari.Text = "Kullanıcı Kodları"
        'llb_KullaniciKodlari_Rapor1_Temizle
        Me.llb_KullaniciKodlari_Rapor1_Temizle.Location = New System.Drawing.Point(90, 100)
        Me.llb_KullaniciKodlari_Rapor1_Temizle.Name = "llb_KullaniciKodlari_Rapor1_Temizle"
        Me.llb_KullaniciKodlari_Rapor1_Temizle.Size = New System.Drawing.Size(68, 16)
        Me.llb_KullaniciKodlari_Rapor1_Temizle.TabIndex = 3
        Me.llb_KullaniciKodlari_Rapor1_Temizle.TabStop = True
        Me.llb_KullaniciKodlari_Rapor1_Temizle.Text = "Temizle"
        Me.llb_KullaniciKodlari_Rapor1_Temizle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'llb_KullaniciKodlari_Rapor1_Dummy
        Me.llb_KullaniciKodlari_Rapor1_Dummy.AutoSize = True
        Me.llb_KullaniciKodlari_Rapor1_Dummy.Font = New System.Drawing.Font("Arial Black", 9.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.llb_KullaniciKodlari_Rapor1_Dummy.Location = New System.Drawing.Point(80, 98)
        Me.llb_KullaniciKodlari_Rapor1_Dummy.Name = "llb_KullaniciKodlari_Rapor1_Dummy"
        Me.llb_KullaniciKodlari_Rapor1_Dummy.Size = New System.Drawing.Size(9, 22)
        Me.llb_KullaniciKodlari_Rapor1_Dummy.TabIndex = 2
        Me.llb_KullaniciKodlari_Rapor1_Dummy.Text = "/"
        'llb_KullaniciKodlari_Rapor1_TumunuSec
        Me.llb_KullaniciKodlari_Rapor1_TumunuSec.Location = New System.Drawing.Point(4, 100)
        Me.llb_KullaniciKodlari_Rapor1_TumunuSec.Name = "llb_KullaniciKodlari_Rapor1_TumunuSec"
        Me.llb_KullaniciKodlari_Rapor1_TumunuSec.Size = New System.Drawing.Size(76, 16)
        Me.llb_KullaniciKodlari_Rapor1_TumunuSec.TabIndex = 1
        Me.llb_KullaniciKodlari_Rapor1_TumunuSec.TabStop = True
        Me.llb_KullaniciKodlari_Rapor1_TumunuSec.Text = "Tümünü Seç"
        Me.llb_KullaniciKodlari_Rapor1_TumunuSec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'clb_KullaniciKodlari_Rapor1_KullaniciKodlari
        Me.clb_KullaniciKodlari_Rapor1_KullaniciKodlari.CheckOnClick = True
        Me.clb_KullaniciKodlari_Rapor1_KullaniciKodlari.Location = New System.Drawing.Point(8, 16)
        Me.clb_KullaniciKodlari_Rapor1_KullaniciKodlari.Name = "clb_KullaniciKodlari_Rapor1_KullaniciKodlari"
        Me.clb_KullaniciKodlari_Rapor1_KullaniciKodlari.Size = New System.Drawing.Size(148, 79)
        Me.clb_KullaniciKodlari_Rapor1_KullaniciKodlari.TabIndex = 0
        'grb_KullaniciKodlari_Rapor1_AramaYonu
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor1_YonIcdis)
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor1_YonIc)
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.Controls.Add(Me.rad_KullaniciKodlari_Rapor1_YonDis)
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.Location = New System.Drawing.Point(8, 76)
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.Name = "grb_KullaniciKodlari_Rapor1_AramaYonu"
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.TabIndex = 5
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.TabStop = False
        Me.grb_KullaniciKodlari_Rapor1_AramaYonu.Text = "Arama Yönü"
        'rad_KullaniciKodlari_Rapor1_YonIcdis
        Me.rad_KullaniciKodlari_Rapor1_YonIcdis.Checked = True
        Me.rad_KullaniciKodlari_Rapor1_YonIcdis.Location = New System.Drawing.Point(8, 16)
        Me.rad_KullaniciKodlari_Rapor1_YonIcdis.Name = "rad_KullaniciKodlari_Rapor1_YonIcdis"
        Me.rad_KullaniciKodlari_Rapor1_YonIcdis.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor1_YonIcdis.TabIndex = 0
        Me.rad_KullaniciKodlari_Rapor1_YonIcdis.TabStop = True
        Me.rad_KullaniciKodlari_Rapor1_YonIcdis.Text = "Gelen ve Giden"
        'rad_KullaniciKodlari_Rapor1_YonIc
        Me.rad_KullaniciKodlari_Rapor1_YonIc.Location = New System.Drawing.Point(8, 32)
        Me.rad_KullaniciKodlari_Rapor1_YonIc.Name = "rad_KullaniciKodlari_Rapor1_YonIc"
        Me.rad_KullaniciKodlari_Rapor1_YonIc.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor1_YonIc.TabIndex = 1
        Me.rad_KullaniciKodlari_Rapor1_YonIc.Text = "Gelen"
        'rad_KullaniciKodlari_Rapor1_YonDis
        Me.rad_KullaniciKodlari_Rapor1_YonDis.Location = New System.Drawing.Point(8, 48)
        Me.rad_KullaniciKodlari_Rapor1_YonDis.Name = "rad_KullaniciKodlari_Rapor1_YonDis"
        Me.rad_KullaniciKodlari_Rapor1_YonDis.Size = New System.Drawing.Size(149, 16)
        Me.rad_KullaniciKodlari_Rapor1_YonDis.TabIndex = 2
        Me.rad_KullaniciKodlari_Rapor1_YonDis.Text = "Giden"
        'grb_KullaniciKodlari_Rapor1_AramaTipi
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor1_TelekomServisleri)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor1_MesajServisleri)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor1_ISPServisleri)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor1_UcretsizServisler)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor1_CepTelefonu)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor1_Milletlerarasi)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor1_Sehirlerarasi)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Controls.Add(Me.chk_KullaniciKodlari_Rapor1_Sehirici)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Location = New System.Drawing.Point(8, 148)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Name = "grb_KullaniciKodlari_Rapor1_AramaTipi"
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Size = New System.Drawing.Size(165, 156)
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.TabIndex = 4
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.TabStop = False
        Me.grb_KullaniciKodlari_Rapor1_AramaTipi.Text = "Arama Tipi"
        'chk_KullaniciKodlari_Rapor1_TelekomServisleri
        Me.chk_KullaniciKodlari_Rapor1_TelekomServisleri.Location = New System.Drawing.Point(8, 128)
        Me.chk_KullaniciKodlari_Rapor1_TelekomServisleri.Name = "chk_KullaniciKodlari_Rapor1_TelekomServisleri"
        Me.chk_KullaniciKodlari_Rapor1_TelekomServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor1_TelekomServisleri.TabIndex = 7
        Me.chk_KullaniciKodlari_Rapor1_TelekomServisleri.Text = "Telekom Servisleri"
        'chk_KullaniciKodlari_Rapor1_MesajServisleri
        Me.chk_KullaniciKodlari_Rapor1_MesajServisleri.Location = New System.Drawing.Point(8, 112)
        Me.chk_KullaniciKodlari_Rapor1_MesajServisleri.Name = "chk_KullaniciKodlari_Rapor1_MesajServisleri"
        Me.chk_KullaniciKodlari_Rapor1_MesajServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor1_MesajServisleri.TabIndex = 6
        Me.chk_KullaniciKodlari_Rapor1_MesajServisleri.Text = "Mesaj Servisleri"
        'chk_KullaniciKodlari_Rapor1_ISPServisleri
        Me.chk_KullaniciKodlari_Rapor1_ISPServisleri.Location = New System.Drawing.Point(8, 96)
        Me.chk_KullaniciKodlari_Rapor1_ISPServisleri.Name = "chk_KullaniciKodlari_Rapor1_ISPServisleri"
        Me.chk_KullaniciKodlari_Rapor1_ISPServisleri.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor1_ISPServisleri.TabIndex = 5
        Me.chk_KullaniciKodlari_Rapor1_ISPServisleri.Text = "ISP Servisleri"
        'chk_KullaniciKodlari_Rapor1_UcretsizServisler
        Me.chk_KullaniciKodlari_Rapor1_UcretsizServisler.Location = New System.Drawing.Point(8, 80)
        Me.chk_KullaniciKodlari_Rapor1_UcretsizServisler.Name = "chk_KullaniciKodlari_Rapor1_UcretsizServisler"
        Me.chk_KullaniciKodlari_Rapor1_UcretsizServisler.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor1_UcretsizServisler.TabIndex = 4
        Me.chk_KullaniciKodlari_Rapor1_UcretsizServisler.Text = "Ücretsiz Servisler"
        'chk_KullaniciKodlari_Rapor1_CepTelefonu
        Me.chk_KullaniciKodlari_Rapor1_CepTelefonu.Location = New System.Drawing.Point(8, 64)
        Me.chk_KullaniciKodlari_Rapor1_CepTelefonu.Name = "chk_KullaniciKodlari_Rapor1_CepTelefonu"
        Me.chk_KullaniciKodlari_Rapor1_CepTelefonu.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor1_CepTelefonu.TabIndex = 3
        Me.chk_KullaniciKodlari_Rapor1_CepTelefonu.Text = "Cep Telefonu"
        'chk_KullaniciKodlari_Rapor1_Milletlerarasi
        Me.chk_KullaniciKodlari_Rapor1_Milletlerarasi.Location = New System.Drawing.Point(8, 48)
        Me.chk_KullaniciKodlari_Rapor1_Milletlerarasi.Name = "chk_KullaniciKodlari_Rapor1_Milletlerarasi"
        Me.chk_KullaniciKodlari_Rapor1_Milletlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor1_Milletlerarasi.TabIndex = 2
        Me.chk_KullaniciKodlari_Rapor1_Milletlerarasi.Text = "Milletlerarası"
        'chk_KullaniciKodlari_Rapor1_Sehirlerarasi
        Me.chk_KullaniciKodlari_Rapor1_Sehirlerarasi.Location = New System.Drawing.Point(8, 32)
        Me.chk_KullaniciKodlari_Rapor1_Sehirlerarasi.Name = "chk_KullaniciKodlari_Rapor1_Sehirlerarasi"
        Me.chk_KullaniciKodlari_Rapor1_Sehirlerarasi.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor1_Sehirlerarasi.TabIndex = 1
        Me.chk_KullaniciKodlari_Rapor1_Sehirlerarasi.Text = "Şehirlerarası"
        'chk_KullaniciKodlari_Rapor1_Sehirici
        Me.chk_KullaniciKodlari_Rapor1_Sehirici.Location = New System.Drawing.Point(8, 16)
        Me.chk_KullaniciKodlari_Rapor1_Sehirici.Name = "chk_KullaniciKodlari_Rapor1_Sehirici"
        Me.chk_KullaniciKodlari_Rapor1_Sehirici.Size = New System.Drawing.Size(152, 20)
        Me.chk_KullaniciKodlari_Rapor1_Sehirici.TabIndex = 0
        Me.chk_KullaniciKodlari_Rapor1_Sehirici.Text = "Şehiriçi"
        'btn_KullaniciKodlari_Rapor1_RaporAl
        Me.btn_KullaniciKodlari_Rapor1_RaporAl.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btn_KullaniciKodlari_Rapor1_RaporAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_KullaniciKodlari_Rapor1_RaporAl.ForeColor = System.Drawing.Color.White
        Me.btn_KullaniciKodlari_Rapor1_RaporAl.Location = New System.Drawing.Point(60, 432)
        Me.btn_KullaniciKodlari_Rapor1_RaporAl.Name = "btn_KullaniciKodlari_Rapor1_RaporAl"
        Me.btn_KullaniciKodlari_Rapor1_RaporAl.Size = New System.Drawing.Size(112, 24)
        Me.btn_KullaniciKodlari_Rapor1_RaporAl.TabIndex = 2
        Me.btn_KullaniciKodlari_Rapor1_RaporAl.Text = "Raporu Hazırla"
        'grb_KullaniciKodlari_Rapor1_TarihAraligi
        Me.grb_KullaniciKodlari_Rapor1_TarihAraligi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grb_KullaniciKodlari_Rapor1_TarihAraligi.Controls.Add(Me.dtp_KullaniciKodlari_Rapor1_Tarih2)
        Me.grb_KullaniciKodlari_Rapor1_TarihAraligi.Controls.Add(Me.dtp_KullaniciKodlari_Rapor1_Tarih1)
        Me.grb_KullaniciKodlari_Rapor1_TarihAraligi.Location = New System.Drawing.Point(8, 4)
        Me.grb_KullaniciKodlari_Rapor1_TarihAraligi.Name = "grb_KullaniciKodlari_Rapor1_TarihAraligi"
        Me.grb_KullaniciKodlari_Rapor1_TarihAraligi.Size = New System.Drawing.Size(165, cIntBannerHeight)
        Me.grb_KullaniciKodlari_Rapor1_TarihAraligi.TabIndex = 0
        Me.grb_KullaniciKodlari_Rapor1_TarihAraligi.TabStop = False
        Me.grb_KullaniciKodlari_Rapor1_TarihAraligi.Text = "Tarih Aralığı"
        'dtp_KullaniciKodlari_Rapor1_Tarih2
        Me.dtp_KullaniciKodlari_Rapor1_Tarih2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_KullaniciKodlari_Rapor1_Tarih2.Location = New System.Drawing.Point(5, 40)
        Me.dtp_KullaniciKodlari_Rapor1_Tarih2.Name = "dtp_KullaniciKodlari_Rapor1_Tarih2"
        Me.dtp_KullaniciKodlari_Rapor1_Tarih2.Size = New System.Drawing.Size(152, 20)
        Me.dtp_KullaniciKodlari_Rapor1_Tarih2.TabIndex = 1
        'dtp_KullaniciKodlari_Rapor1_Tarih1
        Me.dtp_KullaniciKodlari_Rapor1_Tarih1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtp_KullaniciKodlari_Rapor1_Tarih1.Location = New System.Drawing.Point(5, 16)
        Me.dtp_KullaniciKodlari_Rapor1_Tarih1.Name = "dtp_KullaniciKodlari_Rapor1_Tarih1"
        Me.dtp_KullaniciKodlari_Rapor1_Tarih1.Size = New System.Drawing.Size(152, 20)
        Me.dtp_KullaniciKodlari_Rapor1_Tarih1.TabIndex = 0
        'lbl_KullaniciKodlari_SM01
        Me.lbl_KullaniciKodlari_SM01.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_KullaniciKodlari_SM01.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_KullaniciKodlari_SM01.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_KullaniciKodlari_SM01.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_KullaniciKodlari_SM01.ForeColor = System.Drawing.Color.White
        Me.lbl_KullaniciKodlari_SM01.Image = CType(reses.GetObject("lbl_KullaniciKodlari_SM01.Image"), System.Drawing.Image)
        Me.lbl_KullaniciKodlari_SM01.Location = New System.Drawing.Point(0, 13)
        Me.lbl_KullaniciKodlari_SM01.Name = "lbl_KullaniciKodlari_SM01"
        Me.lbl_KullaniciKodlari_SM01.Size = New System.Drawing.Size(180, 24)
        Me.lbl_KullaniciKodlari_SM01.TabIndex = 60
        Me.lbl_KullaniciKodlari_SM01.Tag = "1"
        Me.lbl_KullaniciKodlari_SM01.Text = " Ücret Raporu"
        Me.lbl_KullaniciKodlari_SM01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lbl_KullaniciKodlari_SM_Top
        Me.lbl_KullaniciKodlari_SM_Top.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.lbl_KullaniciKodlari_SM_Top.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_KullaniciKodlari_SM_Top.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_KullaniciKodlari_SM_Top.ForeColor = System.Drawing.Color.White
        Me.lbl_KullaniciKodlari_SM_Top.Image = CType(reses.GetObject("lbl_KullaniciKodlari_SM_Top.Image"), System.Drawing.Image)
        Me.lbl_KullaniciKodlari_SM_Top.Location = New System.Drawing.Point(0, 0)
        Me.lbl_KullaniciKodlari_SM_Top.Name = "lbl_KullaniciKodlari_SM_Top"
        Me.lbl_KullaniciKodlari_SM_Top.Size = New System.Drawing.Size(180, 13)
        Me.lbl_KullaniciKodlari_SM_Top.TabIndex = 59
        Me.lbl_KullaniciKodlari_SM_Top.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'pnl_OperatorSecici
        Me.pnl_OperatorSecici.AutoScroll = True
        Me.pnl_OperatorSecici.AutoScrollMinSize = New System.Drawing.Size(760, 5000)
        Me.pnl_OperatorSecici.BackColor = System.Drawing.Color.White
        Me.pnl_OperatorSecici.Controls.Add(Me.OperatorSecici1)
        Me.pnl_OperatorSecici.Location = New System.Drawing.Point(120, 648)
        Me.pnl_OperatorSecici.Name = "pnl_OperatorSecici"
        Me.pnl_OperatorSecici.Size = New System.Drawing.Size(608, 48)
        Me.pnl_OperatorSecici.TabIndex = 34
        Me.pnl_OperatorSecici.Tag = "Operatör Seçici"
        'OperatorSecici1
        Me.OperatorSecici1.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.OperatorSecici1.Location = New System.Drawing.Point(12, 12)
        Me.OperatorSecici1.Name = "OperatorSecici1"
        Me.OperatorSecici1.Size = New System.Drawing.Size(740, 296)
        Me.OperatorSecici1.TabIndex = 0
        'pnl_Rehber
        Me.pnl_Rehber.AutoScroll = True
        Me.pnl_Rehber.AutoScrollMinSize = New System.Drawing.Size(700, 5000)
        Me.pnl_Rehber.BackColor = System.Drawing.Color.White
        Me.pnl_Rehber.Controls.Add(Me.pnl_Rehber_Tab)
        Me.pnl_Rehber.Controls.Add(Me.pnl_Rehber_Arama)
        Me.pnl_Rehber.Controls.Add(Me.pnl_Rehber_YeniKayit)
        Me.pnl_Rehber.Controls.Add(Me.pnl_Rehber_Listele)
        Me.pnl_Rehber.Location = New System.Drawing.Point(120, 536)
        Me.pnl_Rehber.Name = "pnl_Rehber"
        Me.pnl_Rehber.Size = New System.Drawing.Size(608, 48)
        Me.pnl_Rehber.TabIndex = 35
        Me.pnl_Rehber.Tag = "Rehber"
        'pnl_Rehber_Tab
        Me.pnl_Rehber_Tab.BackColor = System.Drawing.Color.Black
        Me.pnl_Rehber_Tab.Controls.Add(Me.lbl_Rehber_Tab_Listele)
        Me.pnl_Rehber_Tab.Controls.Add(Me.lbl_Rehber_Tab_YeniKayit)
        Me.pnl_Rehber_Tab.Controls.Add(Me.lbl_Rehber_Tab_Arama)
        Me.pnl_Rehber_Tab.Location = New System.Drawing.Point(12, 12)
        Me.pnl_Rehber_Tab.Name = "pnl_Rehber_Tab"
        Me.pnl_Rehber_Tab.Size = New System.Drawing.Size(192, 20)
        Me.pnl_Rehber_Tab.TabIndex = 11
        'lbl_Rehber_Tab_Listele
        Me.lbl_Rehber_Tab_Listele.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.lbl_Rehber_Tab_Listele.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Rehber_Tab_Listele.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Rehber_Tab_Listele.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Rehber_Tab_Listele.Name = "lbl_Rehber_Tab_Listele"
        Me.lbl_Rehber_Tab_Listele.Size = New System.Drawing.Size(56, 20)
        Me.lbl_Rehber_Tab_Listele.TabIndex = 6
        Me.lbl_Rehber_Tab_Listele.Text = "Listele"
        Me.lbl_Rehber_Tab_Listele.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl_Rehber_Tab_YeniKayit
        Me.lbl_Rehber_Tab_YeniKayit.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_Rehber_Tab_YeniKayit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Rehber_Tab_YeniKayit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Rehber_Tab_YeniKayit.Location = New System.Drawing.Point(57, 0)
        Me.lbl_Rehber_Tab_YeniKayit.Name = "lbl_Rehber_Tab_YeniKayit"
        Me.lbl_Rehber_Tab_YeniKayit.Size = New System.Drawing.Size(72, 20)
        Me.lbl_Rehber_Tab_YeniKayit.TabIndex = 7
        Me.lbl_Rehber_Tab_YeniKayit.Text = "Yeni Kayıt"
        Me.lbl_Rehber_Tab_YeniKayit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'lbl_Rehber_Tab_Arama
        Me.lbl_Rehber_Tab_Arama.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(228, Byte), Integer), CType(CType(238, Byte), Integer))
        Me.lbl_Rehber_Tab_Arama.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lbl_Rehber_Tab_Arama.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Rehber_Tab_Arama.Location = New System.Drawing.Point(130, 0)
        Me.lbl_Rehber_Tab_Arama.Name = "lbl_Rehber_Tab_Arama"
        Me.lbl_Rehber_Tab_Arama.Size = New System.Drawing.Size(62, 20)
        Me.lbl_Rehber_Tab_Arama.TabIndex = 10
        Me.lbl_Rehber_Tab_Arama.Text = "Arama"
        Me.lbl_Rehber_Tab_Arama.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'pnl_Rehber_Arama
        Me.pnl_Rehber_Arama.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pnl_Rehber_Arama.Controls.Add(Me.btn_Rehber_Arama_AramaYap)
        Me.pnl_Rehber_Arama.Controls.Add(Me.Panel49)
        Me.pnl_Rehber_Arama.Controls.Add(Me.lbl_Rehber_Arama_Telefon)
        Me.pnl_Rehber_Arama.Controls.Add(Me.lbl_Rehber_Arama_Sirket)
        Me.pnl_Rehber_Arama.Controls.Add(Me.lbl_Rehber_Arama_Soyad)
        Me.pnl_Rehber_Arama.Controls.Add(Me.lbl_Rehber_Arama_Isim)
        Me.pnl_Rehber_Arama.Controls.Add(Me.txt_Rehber_Arama_Telefon)
        Me.pnl_Rehber_Arama.Controls.Add(Me.txt_Rehber_Arama_Sirket)
        Me.pnl_Rehber_Arama.Controls.Add(Me.txt_Rehber_Arama_Soyad)
        Me.pnl_Rehber_Arama.Controls.Add(Me.txt_Rehber_Arama_Isim)
        Me.pnl_Rehber_Arama.Controls.Add(Me.lsv_Rehber_Arama)
        Me.pnl_Rehber_Arama.Controls.Add(Me.btn_Rehber_Arama_Sil)
        Me.pnl_Rehber_Arama.Controls.Add(Me.btn_Rehber_Arama_Degistir)
        Me.pnl_Rehber_Arama.Location = New System.Drawing.Point(1268, 32)
        Me.pnl_Rehber_Arama.Name = "pnl_Rehber_Arama"
        Me.pnl_Rehber_Arama.Size = New System.Drawing.Size(624, 368)
        Me.pnl_Rehber_Arama.TabIndex = 9
        'btn_Rehber_Arama_AramaYap
        Me.btn_Rehber_Arama_AramaYap.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Rehber_Arama_AramaYap.ForeColor = System.Drawing.Color.White
        Me.btn_Rehber_Arama_AramaYap.Location = New System.Drawing.Point(484, 36)
        Me.btn_Rehber_Arama_AramaYap.Name = "btn_Rehber_Arama_AramaYap"
        Me.btn_Rehber_Arama_AramaYap.Size = New System.Drawing.Size(100, 20)
        Me.btn_Rehber_Arama_AramaYap.TabIndex = 6
        Me.btn_Rehber_Arama_AramaYap.Text = "Arama Yap"
        'Panel49
        Me.Panel49.Controls.Add(Me.rad_Rehber_Arama_Veya)
        Me.Panel49.Controls.Add(Me.rad_Rehber_Arama_Ve)
        Me.Panel49.Location = New System.Drawing.Point(484, 8)
        Me.Panel49.Name = "Panel49"
        Me.Panel49.Size = New System.Drawing.Size(108, 24)
        Me.Panel49.TabIndex = 13
        'rad_Rehber_Arama_Veya
        Me.rad_Rehber_Arama_Veya.Location = New System.Drawing.Point(52, 4)
        Me.rad_Rehber_Arama_Veya.Name = "rad_Rehber_Arama_Veya"
        Me.rad_Rehber_Arama_Veya.Size = New System.Drawing.Size(52, 16)
        Me.rad_Rehber_Arama_Veya.TabIndex = 5
        Me.rad_Rehber_Arama_Veya.Text = "Veya"
        'rad_Rehber_Arama_Ve
        Me.rad_Rehber_Arama_Ve.Checked = True
        Me.rad_Rehber_Arama_Ve.Location = New System.Drawing.Point(4, 4)
        Me.rad_Rehber_Arama_Ve.Name = "rad_Rehber_Arama_Ve"
        Me.rad_Rehber_Arama_Ve.Size = New System.Drawing.Size(44, 16)
        Me.rad_Rehber_Arama_Ve.TabIndex = 4
        Me.rad_Rehber_Arama_Ve.TabStop = True
        Me.rad_Rehber_Arama_Ve.Text = "Ve"
        'lbl_Rehber_Arama_Telefon
        Me.lbl_Rehber_Arama_Telefon.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Rehber_Arama_Telefon.Location = New System.Drawing.Point(240, 36)
        Me.lbl_Rehber_Arama_Telefon.Name = "lbl_Rehber_Arama_Telefon"
        Me.lbl_Rehber_Arama_Telefon.Size = New System.Drawing.Size(68, 20)
        Me.lbl_Rehber_Arama_Telefon.TabIndex = 12
        Me.lbl_Rehber_Arama_Telefon.Text = "Telefon:"
        Me.lbl_Rehber_Arama_Telefon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lbl_Rehber_Arama_Sirket
        Me.lbl_Rehber_Arama_Sirket.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Rehber_Arama_Sirket.Location = New System.Drawing.Point(12, 36)
        Me.lbl_Rehber_Arama_Sirket.Name = "lbl_Rehber_Arama_Sirket"
        Me.lbl_Rehber_Arama_Sirket.Size = New System.Drawing.Size(68, 20)
        Me.lbl_Rehber_Arama_Sirket.TabIndex = 11
        Me.lbl_Rehber_Arama_Sirket.Text = "Şirket:"
        Me.lbl_Rehber_Arama_Sirket.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lbl_Rehber_Arama_Soyad
        Me.lbl_Rehber_Arama_Soyad.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Rehber_Arama_Soyad.Location = New System.Drawing.Point(240, 8)
        Me.lbl_Rehber_Arama_Soyad.Name = "lbl_Rehber_Arama_Soyad"
        Me.lbl_Rehber_Arama_Soyad.Size = New System.Drawing.Size(68, 20)
        Me.lbl_Rehber_Arama_Soyad.TabIndex = 10
        Me.lbl_Rehber_Arama_Soyad.Text = "Soyad:"
        Me.lbl_Rehber_Arama_Soyad.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'lbl_Rehber_Arama_Isim
        Me.lbl_Rehber_Arama_Isim.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_Rehber_Arama_Isim.Location = New System.Drawing.Point(12, 8)
        Me.lbl_Rehber_Arama_Isim.Name = "lbl_Rehber_Arama_Isim"
        Me.lbl_Rehber_Arama_Isim.Size = New System.Drawing.Size(68, 20)
        Me.lbl_Rehber_Arama_Isim.TabIndex = 9
        Me.lbl_Rehber_Arama_Isim.Text = "İsim:"
        Me.lbl_Rehber_Arama_Isim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'txt_Rehber_Arama_Telefon
        Me.txt_Rehber_Arama_Telefon.Location = New System.Drawing.Point(308, 36)
        Me.txt_Rehber_Arama_Telefon.MaxLength = 20
        Me.txt_Rehber_Arama_Telefon.Name = "txt_Rehber_Arama_Telefon"
        Me.txt_Rehber_Arama_Telefon.Size = New System.Drawing.Size(148, 20)
        Me.txt_Rehber_Arama_Telefon.TabIndex = 3
        Me.txt_Rehber_Arama_Telefon.Text = ""
        'txt_Rehber_Arama_Sirket
        Me.txt_Rehber_Arama_Sirket.Location = New System.Drawing.Point(84, 36)
        Me.txt_Rehber_Arama_Sirket.MaxLength = 100
        Me.txt_Rehber_Arama_Sirket.Name = "txt_Rehber_Arama_Sirket"
        Me.txt_Rehber_Arama_Sirket.Size = New System.Drawing.Size(148, 20)
        Me.txt_Rehber_Arama_Sirket.TabIndex = 2
        Me.txt_Rehber_Arama_Sirket.Text = ""
        'txt_Rehber_Arama_Soyad
        Me.txt_Rehber_Arama_Soyad.Location = New System.Drawing.Point(308, 8)
        Me.txt_Rehber_Arama_Soyad.MaxLength = 30
        Me.txt_Rehber_Arama_Soyad.Name = "txt_Rehber_Arama_Soyad"
        Me.txt_Rehber_Arama_Soyad.Size = New System.Drawing.Size(148, 20)
        Me.txt_Rehber_Arama_Soyad.TabIndex = 1
        Me.txt_Rehber_Arama_Soyad.Text = ""
        'txt_Rehber_Arama_Isim
        Me.txt_Rehber_Arama_Isim.Location = New System.Drawing.Point(84, 8)
        Me.txt_Rehber_Arama_Isim.MaxLength = 30
        Me.txt_Rehber_Arama_Isim.Name = "txt_Rehber_Arama_Isim"
        Me.txt_Rehber_Arama_Isim.Size = New System.Drawing.Size(148, 20)
        Me.txt_Rehber_Arama_Isim.TabIndex = 0
        Me.txt_Rehber_Arama_Isim.Text = ""
        'lsv_Rehber_Arama
        Me.lsv_Rehber_Arama.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.lsv_Rehber_Arama.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lsv_Rehber_Arama.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chdr_Arama_Isim, Me.chdr_Arama_Soyad, Me.chdr_Arama_Sirket, Me.chdr_Arama_Telefon})
        Me.lsv_Rehber_Arama.FullRowSelect = True
        Me.lsv_Rehber_Arama.GridLines = True
        Me.lsv_Rehber_Arama.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.lsv_Rehber_Arama.HideSelection = False
        Me.lsv_Rehber_Arama.Location = New System.Drawing.Point(8, 64)
        Me.lsv_Rehber_Arama.Name = "lsv_Rehber_Arama"
        Me.lsv_Rehber_Arama.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lsv_Rehber_Arama.Size = New System.Drawing.Size(608, 272)
        Me.lsv_Rehber_Arama.TabIndex = 7
        Me.lsv_Rehber_Arama.View = System.Windows.Forms.View.Details
        'chdr_Arama_Isim
        Me.chdr_Arama_Isim.Text = "İsim"
        Me.chdr_Arama_Isim.Width = 140
        'chdr_Arama_Soyad
        Me.chdr_Arama_Soyad.Text = "Soyad"
        Me.chdr_Arama_Soyad.Width = 140
        'chdr_Arama_Sirket
        Me.chdr_Arama_Sirket.Text = "Şirket"
        Me.chdr_Arama_Sirket.Width = 160
        'chdr_Arama_Telefon
        Me.chdr_Arama_Telefon.Text = "Telefon Numarası"
        Me.chdr_Arama_Telefon.Width = 144
        'btn_Rehber_Arama_Sil
        Me.btn_Rehber_Arama_Sil.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Rehber_Arama_Sil.ForeColor = System.Drawing.Color.White
        Me.btn_Rehber_Arama_Sil.Location = New System.Drawing.Point(492, 340)
        Me.btn_Rehber_Arama_Sil.Name = "btn_Rehber_Arama_Sil"
        Me.btn_Rehber_Arama_Sil.Size = New System.Drawing.Size(52, 20)
        Me.btn_Rehber_Arama_Sil.TabIndex = 8
        Me.btn_Rehber_Arama_Sil.Text = "Sil"
        'btn_Rehber_Arama_Degistir
        Me.btn_Rehber_Arama_Degistir.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Rehber_Arama_Degistir.ForeColor = System.Drawing.Color.White
        Me.btn_Rehber_Arama_Degistir.Location = New System.Drawing.Point(548, 340)
        Me.btn_Rehber_Arama_Degistir.Name = "btn_Rehber_Arama_Degistir"
        Me.btn_Rehber_Arama_Degistir.Size = New System.Drawing.Size(68, 20)
        Me.btn_Rehber_Arama_Degistir.TabIndex = 9
        Me.btn_Rehber_Arama_Degistir.Text = "Değiştir"
        'pnl_Rehber_YeniKayit
        Me.pnl_Rehber_YeniKayit.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pnl_Rehber_YeniKayit.Controls.Add(Me.btn_Rehber_ExceldenAl)
        Me.pnl_Rehber_YeniKayit.Controls.Add(Me.dtg_Rehber_YeniKayit)
        Me.pnl_Rehber_YeniKayit.Controls.Add(Me.btn_Rehber_Kaydet)
        Me.pnl_Rehber_YeniKayit.Location = New System.Drawing.Point(640, 32)
        Me.pnl_Rehber_YeniKayit.Name = "pnl_Rehber_YeniKayit"
        Me.pnl_Rehber_YeniKayit.Size = New System.Drawing.Size(624, 368)
        Me.pnl_Rehber_YeniKayit.TabIndex = 8
        'btn_Rehber_ExceldenAl
        Me.btn_Rehber_ExceldenAl.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Rehber_ExceldenAl.ForeColor = System.Drawing.Color.White
        Me.btn_Rehber_ExceldenAl.Location = New System.Drawing.Point(8, 8)
        Me.btn_Rehber_ExceldenAl.Name = "btn_Rehber_ExceldenAl"
        Me.btn_Rehber_ExceldenAl.Size = New System.Drawing.Size(136, 20)
        Me.btn_Rehber_ExceldenAl.TabIndex = 0
        Me.btn_Rehber_ExceldenAl.Text = "Excel'den Al"
        'dtg_Rehber_YeniKayit
        Me.dtg_Rehber_YeniKayit.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(238, Byte), Integer), CType(CType(248, Byte), Integer))
        Me.dtg_Rehber_YeniKayit.CaptionVisible = False
        Me.dtg_Rehber_YeniKayit.DataMember = ""
        Me.dtg_Rehber_YeniKayit.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.dtg_Rehber_YeniKayit.LinkColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.dtg_Rehber_YeniKayit.Location = New System.Drawing.Point(8, 32)
        Me.dtg_Rehber_YeniKayit.Name = "dtg_Rehber_YeniKayit"
        Me.dtg_Rehber_YeniKayit.PreferredColumnWidth = 132
        Me.dtg_Rehber_YeniKayit.Size = New System.Drawing.Size(608, 304)
        Me.dtg_Rehber_YeniKayit.TabIndex = 1
        'btn_Rehber_Kaydet
        Me.btn_Rehber_Kaydet.BackColor = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(178, Byte), Integer))
        Me.btn_Rehber_Kaydet.ForeColor = System.Drawing.Color.White
        Me.btn_Rehber_Kaydet.Location = New System.Drawing.Point(544, 340)
        Me.btn_Rehber_Kaydet.Name = "btn_Rehber_Kaydet"
        Me.btn_Rehber_Kaydet.Size = New System.Drawing.Size(68, 20)
        Me.btn_Rehber_Kaydet.TabIndex = 2
        Me.btn_Rehber_Kaydet.Text = "Kaydet"
        'pnl_Rehber_Listele
        Me.pnl_Rehber_Listele.BackColor = System.Drawing.Color.FromArgb(CType(CType(195, Byte), Integer), CType(CType(201, Byte), Integer), CType(CType(222, Byte), Integer))
        Me.pnl_Rehber_Listele.Controls.Add(Me.pnl_Rehber_LetterIndex)
        Me.pnl_Rehber_Listele.Controls.Add(Me.Panel10)
        Me.pnl_Rehber_Listele.Controls.Add(Me.lsv_Rehber_Liste)
        Me.pnl_Rehber_Listele.Controls.Add(Me.btn_Rehber_Liste_Sil)
        Me.pnl_Rehber_Listele.Controls.Add(Me.btn_Rehber_Liste_Degistir)
        Me.pnl_Rehber_Listele.Location = New System.Drawing.Point(12, 32)
        Me.pnl_Rehber_Listele.Name = "pnl_Rehber_Listele"
        Me.pnl_Rehber_Listele.Size = New System.Drawing.Size(624, 368)
        Me.pnl_Rehber_Listele.TabIndex = 5
        'pnl_Rehber_LetterIndex
        Me.pnl_Rehber_LetterIndex.Location = New System.Drawing.Point(8, 7)
        Me.pnl_Rehber_LetterIndex.Name = "pnl_Rehber_LetterIndex"
        Me.pnl_Rehber_LetterIndex.Size = New System.Drawing.Size(608, 21)
        Me.pnl_Rehber_LetterIndex.TabIndex = 0
        'Panel10
        Me.Panel10.Controls.Add(Me.rad_Rehber_SearchBySirket)
        Me.Panel10.Controls.Add(Me.rad_Rehber_SearchBySoyad)
        Me.Panel10.Controls.Add(Me.rad_Rehber_SearchByIsim)
    End Sub

#End Region

End Class
